Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class TenantTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Insert(ByVal ID As Global.System.Nullable(Of System.Guid), ByVal Group_Id As Global.System.Nullable(Of System.Guid), ByVal Property_Id As Global.System.Nullable(Of System.Guid), ByVal Unit_Id As Global.System.Nullable(Of System.Guid), ByVal Unit_sqft As Global.System.Nullable(Of Double), ByVal Unit_Nbr As String, ByVal OccType As Global.System.Nullable(Of Integer), ByVal DisplayName As String, ByVal Business_Name As String, ByVal Title As String, ByVal First_name As String, ByVal MI As String, ByVal Surname As String, ByVal Complement As String, ByVal Title2 As String, ByVal First_name2 As String, ByVal MI2 As String, ByVal Surname2 As String, ByVal Complement2 As String, ByVal Status As Global.System.Nullable(Of Integer), ByVal Address As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal Zip_Code As String, ByVal Phone_Nbr As String, ByVal Cell_Nbr As String, ByVal Email As String, ByVal TINcd As Boolean, ByVal Soc_Sec_Nbr As String, ByVal Drivers_Lic As String, ByVal Picture() As Byte, ByVal Comments As String, ByVal Nbr_Times_Late As Global.System.Nullable(Of Double), ByVal Nbr_non_Suff_Funds As Global.System.Nullable(Of Double), ByVal Date_Last_Delinquent As Global.System.Nullable(Of Date), ByVal Security_Deposit As Global.System.Nullable(Of Decimal), ByVal Date_Sec_Deposit As Global.System.Nullable(Of Date), ByVal Cleaning_Fee As Global.System.Nullable(Of Decimal), ByVal Last_Mo_Deposit As Global.System.Nullable(Of Decimal), ByVal Last_Update As Global.System.Nullable(Of Date), ByVal Rent_Charge As Global.System.Nullable(Of Decimal), ByVal Rent_Due As Global.System.Nullable(Of Decimal), ByVal Late_Rent_Due As Global.System.Nullable(Of Decimal), ByVal Prepaid As Global.System.Nullable(Of Decimal), ByVal OneTime_Charge As Global.System.Nullable(Of Decimal), ByVal OneTime_Due As Global.System.Nullable(Of Decimal), ByVal Late_OneTime As Global.System.Nullable(Of Decimal), ByVal Late_Fee_Charge As Global.System.Nullable(Of Decimal), ByVal Late_Fee_this_Mo As Global.System.Nullable(Of Decimal), ByVal Late_Late_Fee As Global.System.Nullable(Of Decimal), ByVal Late_Date As Global.System.Nullable(Of Date), ByVal CAM_DUE As Global.System.Nullable(Of Decimal), ByVal CAM_Charge As String, ByVal Late_Cam_Due As Global.System.Nullable(Of Decimal), ByVal Current_Balance As Global.System.Nullable(Of Decimal), ByVal Late_Balance As Global.System.Nullable(Of Decimal), ByVal TaxesDue As Global.System.Nullable(Of Decimal), ByVal LateTaxes As Global.System.Nullable(Of Decimal), ByVal Received_MTD As Global.System.Nullable(Of Decimal), ByVal YTD_Rent As Global.System.Nullable(Of Decimal), ByVal PrintUnit As Boolean, ByVal PrintProperty As Boolean, ByVal LastRentZero As Global.System.Nullable(Of Date), ByVal TotalPastDue As Global.System.Nullable(Of Decimal), ByVal NextRentDue As Global.System.Nullable(Of Decimal), ByVal MoveInDate As Global.System.Nullable(Of Date), ByVal MoveOutDate As Global.System.Nullable(Of Date), ByVal Use_Alternate As Boolean, ByVal Loan_Amount As Global.System.Nullable(Of Decimal), ByVal Rate As Global.System.Nullable(Of Double), ByVal Months As Global.System.Nullable(Of Double), ByVal Pmt_Method As Global.System.Nullable(Of Double), ByVal Origination_Date As Global.System.Nullable(Of Date), ByVal Interest_Acct As String, ByVal Principal_Acct As String, ByVal DD_Enabled As Boolean, ByVal DD_Amount As Global.System.Nullable(Of Decimal), ByVal DD_DateProcessed As Global.System.Nullable(Of Date), ByVal DD_Processed As Boolean, ByVal Eviction_date As Global.System.Nullable(Of Date), ByVal Tenant_Occupied As Boolean, ByVal Alert As String, ByVal Loan As Boolean, ByVal Lease_ID As Global.System.Nullable(Of System.Guid), ByVal Lease As Boolean, ByVal Payment_type As Global.System.Nullable(Of Integer), ByVal Date_Next_Due As Global.System.Nullable(Of Date), ByVal Date_Last_Charge As Global.System.Nullable(Of Date), ByVal GraceDays As Global.System.Nullable(Of Integer), ByVal NoLateFee As Boolean, ByVal taxrate As Global.System.Nullable(Of Double), ByVal Taxable As Boolean, ByVal LegacyID As String, ByVal Date_Update As Global.System.Nullable(Of Date), ByVal Updated_by As String) As Integer
            If (ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Group_Id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Group_Id.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Property_Id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Property_Id.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Unit_Id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Unit_Id.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Unit_sqft.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Unit_sqft.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Unit_Nbr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Unit_Nbr,String)
            End If
            If (OccType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(OccType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (DisplayName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DisplayName,String)
            End If
            If (Business_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Business_Name,String)
            End If
            If (Title Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Title,String)
            End If
            If (First_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(First_name,String)
            End If
            If (MI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MI,String)
            End If
            If (Surname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Surname,String)
            End If
            If (Complement Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Complement,String)
            End If
            If (Title2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Title2,String)
            End If
            If (First_name2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(First_name2,String)
            End If
            If (MI2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MI2,String)
            End If
            If (Surname2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Surname2,String)
            End If
            If (Complement2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Complement2,String)
            End If
            If (Status.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Status.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Address,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Address2,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(State,String)
            End If
            If (Zip_Code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Zip_Code,String)
            End If
            If (Phone_Nbr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Phone_Nbr,String)
            End If
            If (Cell_Nbr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Cell_Nbr,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Email,String)
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(TINcd,Boolean)
            If (Soc_Sec_Nbr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Soc_Sec_Nbr,String)
            End If
            If (Drivers_Lic Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Drivers_Lic,String)
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Picture,Byte())
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Comments,String)
            End If
            If (Nbr_Times_Late.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Nbr_Times_Late.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Nbr_non_Suff_Funds.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Nbr_non_Suff_Funds.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Date_Last_Delinquent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Date_Last_Delinquent.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Security_Deposit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Security_Deposit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Date_Sec_Deposit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Date_Sec_Deposit.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Cleaning_Fee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Cleaning_Fee.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Last_Mo_Deposit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Last_Mo_Deposit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Last_Update.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Last_Update.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Rent_Charge.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Rent_Charge.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Rent_Due.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Rent_Due.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Late_Rent_Due.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Late_Rent_Due.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Prepaid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Prepaid.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (OneTime_Charge.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(OneTime_Charge.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (OneTime_Due.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(OneTime_Due.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Late_OneTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Late_OneTime.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Late_Fee_Charge.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Late_Fee_Charge.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Late_Fee_this_Mo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Late_Fee_this_Mo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Late_Late_Fee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Late_Late_Fee.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Late_Date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Late_Date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (CAM_DUE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(CAM_DUE.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (CAM_Charge Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(CAM_Charge,String)
            End If
            If (Late_Cam_Due.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Late_Cam_Due.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Current_Balance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Current_Balance.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Late_Balance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Late_Balance.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (TaxesDue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(TaxesDue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (LateTaxes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(LateTaxes.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Received_MTD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Received_MTD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (YTD_Rent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(YTD_Rent.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(PrintUnit,Boolean)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(PrintProperty,Boolean)
            If (LastRentZero.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(LastRentZero.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (TotalPastDue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(TotalPastDue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (NextRentDue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(NextRentDue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (MoveInDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(MoveInDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (MoveOutDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(MoveOutDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Use_Alternate,Boolean)
            If (Loan_Amount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Loan_Amount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Rate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Rate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Months.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Months.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Pmt_Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Pmt_Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Origination_Date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Origination_Date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Interest_Acct Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Interest_Acct,String)
            End If
            If (Principal_Acct Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Principal_Acct,String)
            End If
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(DD_Enabled,Boolean)
            If (DD_Amount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(DD_Amount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (DD_DateProcessed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(DD_DateProcessed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(DD_Processed,Boolean)
            If (Eviction_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(Eviction_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(Tenant_Occupied,Boolean)
            If (Alert Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(Alert,String)
            End If
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(Loan,Boolean)
            If (Lease_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(Lease_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(Lease,Boolean)
            If (Payment_type.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(Payment_type.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Date_Next_Due.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(Date_Next_Due.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Date_Last_Charge.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(Date_Last_Charge.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (GraceDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(GraceDays.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(NoLateFee,Boolean)
            If (taxrate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(taxrate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(92).Value = CType(Taxable,Boolean)
            If (LegacyID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(LegacyID,String)
            End If
            If (Date_Update.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(Date_Update.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Updated_by Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(Updated_by,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
