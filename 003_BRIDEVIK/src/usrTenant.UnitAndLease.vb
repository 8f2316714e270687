' Edits the tenant row in TenantBindingSource.Current, the record nearly every method here reads
' or writes. It moves a tenant to another unit, sets property, group and unit values from outside
' and codes the payment type. It also creates or attaches a lease, totals CAM amounts from the
' other-accounts grid, switches the name fields between couple, business and single-person
' layouts, composes the display name and fills a loan amortization grid. Writes are saved with a
' table adapter Update and then reloaded with Fill. The bLoading and bGUIDChanging flags let
' callers suppress the setters and display-name rebuild.
Partial Public Class usrTenant
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Repoints every tcharge row of the current tenant through DAO, then updates and saves the
    ''' tenant row itself; returns True only if both stages finish, otherwise the exception text is
    ''' shown and the result stays False.
    ''' </summary>
    Function MoveTenantUnit(ByVal GroupID As System.Guid, ByVal PropertyID As System.Guid, ByVal unitid As Guid, ByVal Unitnbr As String) As Boolean
        Dim db As DAO.Database = Nothing 'Changing a tenant from one property to another
        Dim rs As DAO.Recordset = Nothing
        Try
            MoveTenantUnit = False
            db = guDBE.OpenDatabase(gBRIDEVIKDatabase)
            rs = db.OpenRecordset("Select * from tcharge where Tenant_ID = '" & TenantBindingSource.Current("ID").ToString & "'")

            Do While rs.EOF = False
                rs.Edit()
                rs.Fields("Unit_Nbr").Value = Unitnbr
                ' GUID columns are written as text in the "{guid {...}}" form rather than as Guid
                ' values.
                rs.Fields("Unit_ID").Value = "{guid {" & unitid.ToString & "}}"
                rs.Fields("Property_ID").Value = "{guid {" & PropertyID.ToString & "}}"
                rs.Update()
                rs.MoveNext()


            Loop
            rs.Close()
            ' Setting rs and db to Nothing after closing keeps the Finally block from closing them
            ' a second time on the success path.
            rs = Nothing
            db.Close()
            db = Nothing


            TenantBindingSource.Current("Unit_Nbr") = Unitnbr
            TenantBindingSource.Current("Unit_ID") = unitid
            TenantBindingSource.Current("Property_ID") = PropertyID
            TenantBindingSource.Current("group_ID") = GroupID
            ' Moving to a new unit detaches the tenant from any lease; NewLease is the place a
            ' lease is attached again.
            TenantBindingSource.Current("Lease_ID") = Guid.Empty
            TenantBindingSource.Current.EndEdit()
            ' Update must run before Fill, or the edits above would be overwritten by the reload.
            Me.TenantTableAdapter.Update(Me._2008dataDataSet.Tenant)
            Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
            MoveTenantUnit = True
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If rs IsNot Nothing Then rs.Close()
            If db IsNot Nothing Then db.Close()
        End Try
    End Function

    ''' <summary>
    ''' Each of the three setters below does nothing while bLoading is True, so values pushed in
    ''' during loading do not dirty the current tenant row.
    ''' </summary>
    Public WriteOnly Property SetPropertyID() As System.Guid
        Set(ByVal value As System.Guid)
            If bLoading = True Then Exit Property

            TenantBindingSource.Current("Property_ID") = value
            ' The textbox shows the property's name as returned by FindPropertyname, not the GUID
            ' itself.
            txtProperty.Text = FindPropertyname(value.ToString)

        End Set

    End Property
    Public WriteOnly Property SetGroupID() As System.Guid
        Set(ByVal value As System.Guid)
            If bLoading = True Then Exit Property

            TenantBindingSource.Current("Group_ID") = value
            tGroup = value
        End Set

    End Property

    Public WriteOnly Property SetUnit() As String


        Set(ByVal value As String)
            If bLoading = True Then Exit Property

            TenantBindingSource.Current("Unit_Nbr") = value

            TextBox37.Text = value

        End Set

    End Property

    ''' <summary>
    ''' Maps the payment-frequency text to the integer code stored in Payment_Type; bTenant is not
    ''' read here.
    ''' </summary>
    Public Sub ChangePaymentType(ByVal Type As String, ByVal bTenant As Boolean)
        Dim iType As Integer
        Select Case Type
            Case "Weekly"
                iType = 0
            Case "Bi-Weekly"
                iType = 1
            Case "Monthly"
                iType = 2
            Case "Bi-Monthly"
                iType = 3
            Case "Quarterly"
                iType = 4
            Case "Semi-Annually"
                iType = 5
            Case "Annually"
                iType = 6
            Case "Other"
                iType = 9

        End Select

        ' A string not in the list leaves iType at its default of 0, the same code as "Weekly".
        TenantBindingSource.Current("Payment_Type") = iType
    End Sub


    ''' <summary>
    ''' The event is raised before Dispose so handlers still see a live control.
    ''' </summary>
    Public Sub Close()
        RaiseEvent DisposeTenant()

        Me.Dispose()
    End Sub
    ''' <summary>
    ''' With bNew True a lease row is created from the current tenant; otherwise the lease selected
    ''' in UnitLeaseBindingSource is used, and the GUID made just above is discarded.
    ''' </summary>
    Public Sub NewLease(ByVal bNew As Boolean)
        Dim LeaseID As Guid = Nothing
        Dim drv As DataRowView
        Dim LeaseName As String
        LeaseID = Guid.NewGuid
        If bNew = True Then

            drv = TenantBindingSource.Current
            ' AddNew returns the new row, and moving Position to its index makes it Current, so
            ' the assignments below fill that row.
            LeasesBindingSource.Position = LeasesBindingSource.IndexOf(LeasesBindingSource.AddNew())


            LeasesBindingSource.Current("ID") = LeaseID
            LeasesBindingSource.Current("Group_ID") = drv("Group_ID")
            LeasesBindingSource.Current("Property_ID") = drv("Property_ID")
            LeasesBindingSource.Current("UNit_ID") = drv("Unit_ID")
            ' When OccType is 2 the lease is named after the business, otherwise after the
            ' surname; e.g. unit "A1" gives "A1: <name> Lease".
            If drv("OccType") = 2 Then
                LeaseName = drv("Unit_nbr").ToString.Trim & ": " & drv("Business_name").ToString & " Lease"
            Else
                LeaseName = drv("Unit_nbr").ToString.Trim & ": " & drv("Surname").ToString & " Lease"
            End If

            ' Lease_Name takes at most 50 characters here, so a long business name can lose the "
            ' Lease" suffix.
            If LeaseName.Length > 50 Then LeaseName = LeaseName.Substring(0, 50)
            LeasesBindingSource.Current("Lease_Name") = LeaseName
            LeasesBindingSource.Current("Lease_Start_Date") = gPostingDate

            LeasesBindingSource.EndEdit()


            Me.LeasesTableAdapter.Update(Me._2008dataDataSet.Leases)

            Me.LeasesTableAdapter.Fill(Me._2008dataDataSet.Leases)
            LeasesBindingSource.MoveFirst()
        Else
            LeaseID = UnitLeaseBindingSource.Current("ID")
        End If


        TenantBindingSource.Current("Lease_ID") = LeaseID
        TenantBindingSource.Current("Lease") = True

        ' Limits the tenants-on-lease list to everyone now sharing this lease.
        TenantsOnLeaseBindingSource.Filter = "Lease_ID ='" & LeaseID.ToString & "'"
        TenantsOnLeaseBindingSource.MoveFirst()

        Call enablelease()

    End Sub



    ''' <summary>
    ''' Totals CAM due, charge and past-due across the other-accounts grid rows by their Cam_Format,
    ''' then writes the sums to the tenant row and six textboxes.
    ''' </summary>
    Public Sub UpdateCAMTotals()
        Dim i As Integer
        Dim Cam As Decimal = Nothing
        Dim camChg As Decimal = Nothing
        Dim cam_pd As Decimal = Nothing
        Dim dsq As Double = Nothing
        If TenantBindingSource.Current Is Nothing Then Exit Sub
        If OtherAcctsDataGridView.RowCount = 0 Then Exit Sub
        For i = 0 To OtherAcctsDataGridView.RowCount - 1
            ' Rows whose Cam_Format is null, or is none of the three cases, add nothing.
            If IsDBNull(OtherAcctsDataGridView.Rows(i).Cells("Cam_Format").Value) = False Then
                Select Case OtherAcctsDataGridView.Rows(i).Cells("Cam_Format").Value
                    Case "Fixed Amount"
                        If IsDBNull(OtherAcctsDataGridView.Rows(i).Cells("CamDue").Value) = False Then Cam += CDbl(OtherAcctsDataGridView.Rows(i).Cells("CamDue").Value)
                        If IsDBNull(OtherAcctsDataGridView.Rows(i).Cells("CAMCharge").Value) = False Then camChg += CDbl(OtherAcctsDataGridView.Rows(i).Cells("CAMCharge").Value)
                        If IsDBNull(OtherAcctsDataGridView.Rows(i).Cells("CAM_PastDue").Value) = False Then cam_pd += CDbl(OtherAcctsDataGridView.Rows(i).Cells("CAM_PastDue").Value)
                    ' Percentage rows add to due and past-due only; their CAMCharge is not summed.
                    Case "Percentage"
                        If IsDBNull(OtherAcctsDataGridView.Rows(i).Cells("CamDue").Value) = False Then Cam += CDbl(OtherAcctsDataGridView.Rows(i).Cells("CamDue").Value)
                        If IsDBNull(OtherAcctsDataGridView.Rows(i).Cells("CAM_PastDue").Value) = False Then cam_pd += CDbl(OtherAcctsDataGridView.Rows(i).Cells("CAM_PastDue").Value)
                    Case "Per Square Foot"
                        dsq = UnitBindingSource.Current("Size_Sq_Ft")
                        If IsDBNull(OtherAcctsDataGridView.Rows(i).Cells("CamDue").Value) = False Then Cam += CDbl(OtherAcctsDataGridView.Rows(i).Cells("CamDue").Value)
                        ' The per-square-foot rate is multiplied by the unit's size: 1,200 sq ft
                        ' at 0.50 adds 600.00 to the charge total.
                        If IsDBNull(OtherAcctsDataGridView.Rows(i).Cells("CAMCharge").Value) = False Then camChg += dsq * CDbl(OtherAcctsDataGridView.Rows(i).Cells("CAMCharge").Value)
                        If IsDBNull(OtherAcctsDataGridView.Rows(i).Cells("CAM_PastDue").Value) = False Then cam_pd += CDbl(OtherAcctsDataGridView.Rows(i).Cells("CAM_PastDue").Value)
                End Select
            End If
        Next
        CAM_ChargeTextBox.Text = camChg.ToString("C2")
        CAM_DUETextBox.Text = Cam.ToString("C2")
        TenantBindingSource.Current("cam_Due") = Cam
        TenantBindingSource.Current("Late_cam_Due") = cam_pd
        TenantBindingSource.Current("cam_Charge") = camChg
        CAM_PastTextBox.Text = cam_pd.ToString("C2")
        txtCamDue.Text = Cam.ToString("C2")
        txtCamCharge.Text = camChg.ToString("C2")
    End Sub

    Public Sub UpdateSecondName()

        ' The second-person name fields are shown only for "Couple"; every other choice hides
        ' them.
        Label43.Visible = (ComboBox2.Text = "Couple")
        Title2.Visible = Label43.Visible
        Label46.Visible = Label43.Visible
        FirstName2.Visible = Label43.Visible
        Label45.Visible = Label43.Visible
        MiddleInitial2.Visible = Label43.Visible
        Label47.Visible = Label43.Visible
        LastName2.Visible = Label43.Visible
        Label44.Visible = Label43.Visible
        comp2.Visible = Label43.Visible
        If ComboBox2.Text = "Business" Then


            lblName.Text = "Name:"
            Label55.Text = "Contact"
            Label106.Text = "Contact:"
            lblOwnerOcc.Text = "Different Display:"
            lblOwnerOcc.Visible = True
            Tenant_OccupiedCheckBox.Visible = True
            Business_NameTextBox.BringToFront()
        Else
            lblName.Text = "Title:"
            Label55.Text = "Employment"
            Label106.Text = "Employer:"
            lblOwnerOcc.Text = "Owner Occupied:"
            ' For non-business tenants the owner-occupied option appears only when the group's
            ' business type is Condo.
            lblOwnerOcc.Visible = (GetBusiness(TenantBindingSource.Current("Group_ID")) = uBusType.Condo)
            Tenant_OccupiedCheckBox.Visible = lblOwnerOcc.Visible
            Business_NameTextBox.SendToBack()
        End If

        Business_NameTextBox.Visible = (ComboBox2.Text = "Business")
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Builds "Last comp, First MI" (with a second person appended when given), or the business
    ''' name, and stores it in Displayname and the displayname box; any exception is swallowed.
    ''' </summary>
    Public Sub CreateDisplayName(Optional ByVal Force As Boolean = False)
        Dim s As String
        If bGUIDChanging = True Then Exit Sub ' annoying
        Try

            If TenantBindingSource.Current Is Nothing Then Exit Sub
            If IsNothing(TenantBindingSource.Current) Then Exit Sub
            If TenantBindingSource.Current("OccType") = 2 And Tenant_OccupiedCheckBox.Visible = True Then
                ' An existing row marked Tenant_Occupied keeps its business display name unless
                ' Force or bNew is set.
                If IsDBNull(TenantBindingSource.Current("Tenant_Occupied")) OrElse Not TenantBindingSource.Current("Tenant_Occupied") OrElse Force = True OrElse bNew = True Then s = Business_NameTextBox.Text.Trim
            Else
                ' OccType 2 reaches here when the checkbox is hidden and, like any value other
                ' than 1, gets the single-person format.
                If TenantBindingSource.Current("OccType") = 1 Then
                    s = Trim(LastName.Text.Trim & " " & comp.Text.Trim) & ", " & FirstName.Text.Trim & " " & MiddleInitial.Text.Trim

                    If FirstName2.Text.Trim > "" Then
                        If LastName2.Text > "" Then

                            ' A second person with the same surname and no comp2 is appended by
                            ' first name only: Grey, Ana and Ben give "Grey, Ana  & Ben" (blank
                            ' middle initials leave spaces).
                            If LastName2.Text.Trim = LastName.Text.Trim And comp2.Text.Trim = "" Then
                                s = s & " & " & Trim(FirstName2.Text.Trim & " " & MiddleInitial2.Text.Trim)
                            Else
                                s = s & " & " & Trim(LastName2.Text.Trim & " " & comp2.Text.Trim) & ", " & FirstName2.Text.Trim & " " & MiddleInitial2.Text.Trim
                            End If
                        Else
                            ' Without a second surname only the second first name and initial are
                            ' appended.
                            s = Trim(LastName.Text.Trim & " " & comp.Text.Trim) & ", " & FirstName.Text.Trim & " " & MiddleInitial.Text.Trim
                            s = s & " & " & FirstName2.Text.Trim & " " & MiddleInitial2.Text.Trim
                        End If


                    End If
                Else
                    s = Trim(LastName.Text.Trim & " " & comp.Text.Trim) & ", " & FirstName.Text.Trim & " " & MiddleInitial.Text.Trim
                End If
            End If
            TenantBindingSource.Current("Displayname") = s

            displayname.Text = s

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the payment schedule grid for the loan and shows current-year totals, the amount for
    ''' this month and the payment amount.
    ''' </summary>
    Public Sub Amortize()
        Dim MonthInterest As Decimal
        Dim Monthpayment As Decimal
        Dim YearInterest As Decimal = Nothing
        Dim YearPayment As Decimal = Nothing
        Dim YearPrincipal As Decimal = Nothing
        Dim C As Double
        Dim iYear As Integer
        Dim iMonth As Integer
        Dim months As Decimal
        Dim DPM As Decimal
        Dim MonthlyRate As Double
        Dim MonthlyPayment As Decimal = Nothing
        Dim PaymentType As Integer = Nothing
        Dim Payment As Decimal = Nothing
        Dim Principal As Decimal = Nothing
        Dim dPayment As DueDate
        Dim MM As DateTime
        Dim iPayment As Integer
        Dim NowDate As DateTime
        Dim Amount As Decimal
        Dim Term As Integer
        Dim FirstDate As Date
        Dim PriorBalance As Decimal
        Dim ThisMonth As Decimal = Nothing
        ' Any run-time error jumps to exittop, whose Resume Next carries on at the statement after
        ' the failing one, so a bad value never ends the routine early.
        On Error GoTo exittop
        Me.SuspendLayout()
        ' An empty amount, zero term or empty rate leaves the grid untouched.
        If Loan_1TextBox.Text = Nothing Or NumericUpDown1.Value = Nothing Or txtRate.Text = Nothing Then Me.ResumeLayout() : Exit Sub

        DataGridView1.Rows.Clear()

        YearPayment = 0
        YearPrincipal = 0
        PaymentType = 0
        iYear = 1
        Payment = 0
        Amount = Loan_1TextBox.Text
        Term = NumericUpDown1.Value
        ' The last character of the rate text is dropped (e.g. "6.5%" gives 6.5); values above 1
        ' are then read as percents and divided by 100, while 1 or less is taken as a fraction.
        C = CDec(Strings.Left(txtRate.Text, Len(txtRate.Text) - 1))
        FirstDate = Loan_1_DateDateTimePicker.Value
        If cmbPayment.SelectedIndex = 1 Then
            dPayment = DueDate.EndOfPeriod
        Else
            dPayment = DueDate.BegOfPeriod
        End If




        Amount = Loan_1TextBox.Text
        PriorBalance = Amount


        If C > 1 Then
            C = C / 100
        End If


        months = Term
        DPM = CDec(C / 12)
        Monthpayment = 0
        MonthlyRate = C / 12
        ' The balance is passed negated so Pmt returns a positive payment; 120,000 over 360 months
        ' at 6% (0.005 monthly) at end of period gives about 719.46.
        MonthlyPayment = Pmt(MonthlyRate, Term, -PriorBalance, , dPayment)
        DataGridView1.Rows.Clear()



        ' Adds Term - 1 rows, while the loop below writes to indexes 0 through Term - 1.
        DataGridView1.Rows.Add(Term - 1)

        NowDate = Now

        iPayment = DataGridView1.Rows.Count - 1

        YearInterest = 0
        YearPrincipal = 0


        ' YearPayment starts at zero; the loop adds one for each payment dated this
        ' calendar year.
        YearPayment = 0
        ThisMonth = 0


        Amount = PriorBalance
        For iMonth = 1 To Term


            ' End-of-period payments fall one month after FirstDate, beginning-of-period payments
            ' on FirstDate itself.
            If dPayment = DueDate.EndOfPeriod Then
                MM = DateAdd(DateInterval.Month, iMonth, FirstDate)
            Else
                MM = DateAdd(DateInterval.Month, iMonth - 1, FirstDate)
            End If


            ' Interest and principal for period iMonth come from the same rate, term, balance and
            ' timing as the payment, so their sum equals MonthlyPayment.
            MonthInterest = IPmt(MonthlyRate, iMonth, Term, -PriorBalance, , dPayment)
            Principal = PPmt(MonthlyRate, iMonth, Term, -PriorBalance, , dPayment)


            Debug.Print(MonthInterest + Principal)


            ' Only payments dated in the current calendar year feed the yearly totals.
            If Year(MM) = Year(NowDate) Then

                YearInterest = YearInterest + MonthInterest
                YearPrincipal = YearPrincipal + Principal
                YearPayment = YearPayment + MonthlyPayment
            End If

            Amount = Amount - Principal

            ' For the payment dated this month, ThisMonth is the balance before that payment plus
            ' its interest.
            If Year(MM) = Year(Now) And Month(MM) = Month(Now) Then
                ThisMonth = Amount + Principal + MonthInterest
            End If

            Dim dgr As New DataGridViewRow
            Me.DataGridView1.Rows(iMonth - 1).Cells(0).Value = iMonth
            Me.DataGridView1.Rows(iMonth - 1).Cells(1).Value = MM
            Me.DataGridView1.Rows(iMonth - 1).Cells(2).Value = Principal
            Me.DataGridView1.Rows(iMonth - 1).Cells(3).Value = MonthInterest
            Me.DataGridView1.Rows(iMonth - 1).Cells(4).Value = Amount
            Me.DataGridView1.Rows(iMonth - 1).Visible = True


        Next
        TextBox31.Text = ThisMonth.ToString("C")
        txtannlinterest.Text = YearInterest.ToString("C")
        txtannlPrincipal.Text = YearPrincipal.ToString("C")
        txtannlPayment.Text = YearPayment.ToString("C")
        txtpayment.Text = MonthlyPayment.ToString("C")
        ' These two boxes show the last period computed by the loop, not the current month.
        Interest_TextBox.Text = MonthInterest.ToString("C")
        Principal_TextBox.Text = Principal.ToString("C")
        ' The next-due box shows today's date, not a date from the schedule.
        txtnxtdue.Text = NowDate.ToShortDateString
        Me.ResumeLayout()
        Exit Sub
exittop:
        Resume Next
    End Sub

End Class
