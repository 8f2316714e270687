Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class TenantTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal ID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Group_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Property_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Unit_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Unit_sqft As Global.System.Nullable(Of Double),  _
                    ByVal Unit_Nbr As String,  _
                    ByVal OccType As Global.System.Nullable(Of Integer),  _
                    ByVal DisplayName As String,  _
                    ByVal Business_Name As String,  _
                    ByVal Title As String,  _
                    ByVal First_name As String,  _
                    ByVal MI As String,  _
                    ByVal Surname As String,  _
                    ByVal Complement As String,  _
                    ByVal Title2 As String,  _
                    ByVal First_name2 As String,  _
                    ByVal MI2 As String,  _
                    ByVal Surname2 As String,  _
                    ByVal Complement2 As String,  _
                    ByVal Status As Global.System.Nullable(Of Integer),  _
                    ByVal Address As String,  _
                    ByVal Address2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip_Code As String,  _
                    ByVal Phone_Nbr As String,  _
                    ByVal Cell_Nbr As String,  _
                    ByVal Email As String,  _
                    ByVal TINcd As Boolean,  _
                    ByVal Soc_Sec_Nbr As String,  _
                    ByVal Drivers_Lic As String,  _
                    ByVal Picture() As Byte,  _
                    ByVal Comments As String,  _
                    ByVal Nbr_Times_Late As Global.System.Nullable(Of Double),  _
                    ByVal Nbr_non_Suff_Funds As Global.System.Nullable(Of Double),  _
                    ByVal Date_Last_Delinquent As Global.System.Nullable(Of Date),  _
                    ByVal Security_Deposit As Global.System.Nullable(Of Decimal),  _
                    ByVal Date_Sec_Deposit As Global.System.Nullable(Of Date),  _
                    ByVal Cleaning_Fee As Global.System.Nullable(Of Decimal),  _
                    ByVal Last_Mo_Deposit As Global.System.Nullable(Of Decimal),  _
                    ByVal Last_Update As Global.System.Nullable(Of Date),  _
                    ByVal Rent_Charge As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Due As Global.System.Nullable(Of Decimal),  _
                    ByVal Late_Rent_Due As Global.System.Nullable(Of Decimal),  _
                    ByVal Prepaid As Global.System.Nullable(Of Decimal),  _
                    ByVal OneTime_Charge As Global.System.Nullable(Of Decimal),  _
                    ByVal OneTime_Due As Global.System.Nullable(Of Decimal),  _
                    ByVal Late_OneTime As Global.System.Nullable(Of Decimal),  _
                    ByVal Late_Fee_Charge As Global.System.Nullable(Of Decimal),  _
                    ByVal Late_Fee_this_Mo As Global.System.Nullable(Of Decimal),  _
                    ByVal Late_Late_Fee As Global.System.Nullable(Of Decimal),  _
                    ByVal Late_Date As Global.System.Nullable(Of Date),  _
                    ByVal CAM_DUE As Global.System.Nullable(Of Decimal),  _
                    ByVal CAM_Charge As String,  _
                    ByVal Late_Cam_Due As Global.System.Nullable(Of Decimal),  _
                    ByVal Current_Balance As Global.System.Nullable(Of Decimal),  _
                    ByVal Late_Balance As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxesDue As Global.System.Nullable(Of Decimal),  _
                    ByVal LateTaxes As Global.System.Nullable(Of Decimal),  _
                    ByVal Received_MTD As Global.System.Nullable(Of Decimal),  _
                    ByVal YTD_Rent As Global.System.Nullable(Of Decimal),  _
                    ByVal PrintUnit As Boolean,  _
                    ByVal PrintProperty As Boolean,  _
                    ByVal LastRentZero As Global.System.Nullable(Of Date),  _
                    ByVal TotalPastDue As Global.System.Nullable(Of Decimal),  _
                    ByVal NextRentDue As Global.System.Nullable(Of Decimal),  _
                    ByVal MoveInDate As Global.System.Nullable(Of Date),  _
                    ByVal MoveOutDate As Global.System.Nullable(Of Date),  _
                    ByVal Use_Alternate As Boolean,  _
                    ByVal Loan_Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Rate As Global.System.Nullable(Of Double),  _
                    ByVal Months As Global.System.Nullable(Of Double),  _
                    ByVal Pmt_Method As Global.System.Nullable(Of Double),  _
                    ByVal Origination_Date As Global.System.Nullable(Of Date),  _
                    ByVal Interest_Acct As String,  _
                    ByVal Principal_Acct As String,  _
                    ByVal DD_Enabled As Boolean,  _
                    ByVal DD_Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal DD_DateProcessed As Global.System.Nullable(Of Date),  _
                    ByVal DD_Processed As Boolean,  _
                    ByVal Eviction_date As Global.System.Nullable(Of Date),  _
                    ByVal Tenant_Occupied As Boolean,  _
                    ByVal Alert As String,  _
                    ByVal Loan As Boolean,  _
                    ByVal Lease_ID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Lease As Boolean,  _
                    ByVal Payment_type As Global.System.Nullable(Of Integer),  _
                    ByVal Date_Next_Due As Global.System.Nullable(Of Date),  _
                    ByVal Date_Last_Charge As Global.System.Nullable(Of Date),  _
                    ByVal GraceDays As Global.System.Nullable(Of Integer),  _
                    ByVal NoLateFee As Boolean,  _
                    ByVal taxrate As Global.System.Nullable(Of Double),  _
                    ByVal Taxable As Boolean,  _
                    ByVal LegacyID As String,  _
                    ByVal Date_Update As Global.System.Nullable(Of Date),  _
                    ByVal Updated_by As String,  _
                    ByVal Original_ID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Group_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Property_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Unit_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Unit_sqft As Global.System.Nullable(Of Double),  _
                    ByVal Original_Unit_Nbr As String,  _
                    ByVal Original_OccType As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DisplayName As String,  _
                    ByVal Original_Business_Name As String,  _
                    ByVal Original_Title As String,  _
                    ByVal Original_First_name As String,  _
                    ByVal Original_MI As String,  _
                    ByVal Original_Surname As String,  _
                    ByVal Original_Complement As String,  _
                    ByVal Original_Title2 As String,  _
                    ByVal Original_First_name2 As String,  _
                    ByVal Original_MI2 As String,  _
                    ByVal Original_Surname2 As String,  _
                    ByVal Original_Complement2 As String,  _
                    ByVal Original_Status As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Address As String,  _
                    ByVal Original_Address2 As String,  _
                    ByVal Original_City As String,  _
                    ByVal Original_State As String,  _
                    ByVal Original_Zip_Code As String,  _
                    ByVal Original_Phone_Nbr As String,  _
                    ByVal Original_Cell_Nbr As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_TINcd As Boolean,  _
                    ByVal Original_Soc_Sec_Nbr As String,  _
                    ByVal Original_Drivers_Lic As String,  _
                    ByVal Original_Nbr_Times_Late As Global.System.Nullable(Of Double),  _
                    ByVal Original_Nbr_non_Suff_Funds As Global.System.Nullable(Of Double),  _
                    ByVal Original_Date_Last_Delinquent As Global.System.Nullable(Of Date),  _
                    ByVal Original_Security_Deposit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Date_Sec_Deposit As Global.System.Nullable(Of Date),  _
                    ByVal Original_Cleaning_Fee As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Last_Mo_Deposit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Last_Update As Global.System.Nullable(Of Date),  _
                    ByVal Original_Rent_Charge As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Due As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Late_Rent_Due As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Prepaid As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_OneTime_Charge As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_OneTime_Due As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Late_OneTime As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Late_Fee_Charge As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Late_Fee_this_Mo As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Late_Late_Fee As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Late_Date As Global.System.Nullable(Of Date),  _
                    ByVal Original_CAM_DUE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CAM_Charge As String,  _
                    ByVal Original_Late_Cam_Due As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Current_Balance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Late_Balance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxesDue As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_LateTaxes As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Received_MTD As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_YTD_Rent As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PrintUnit As Boolean,  _
                    ByVal Original_PrintProperty As Boolean,  _
                    ByVal Original_LastRentZero As Global.System.Nullable(Of Date),  _
                    ByVal Original_TotalPastDue As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_NextRentDue As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MoveInDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MoveOutDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_Use_Alternate As Boolean,  _
                    ByVal Original_Loan_Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rate As Global.System.Nullable(Of Double),  _
                    ByVal Original_Months As Global.System.Nullable(Of Double),  _
                    ByVal Original_Pmt_Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Origination_Date As Global.System.Nullable(Of Date),  _
                    ByVal Original_Interest_Acct As String,  _
                    ByVal Original_Principal_Acct As String,  _
                    ByVal Original_DD_Enabled As Boolean,  _
                    ByVal Original_DD_Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DD_DateProcessed As Global.System.Nullable(Of Date),  _
                    ByVal Original_DD_Processed As Boolean,  _
                    ByVal Original_Eviction_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_Tenant_Occupied As Boolean,  _
                    ByVal Original_Alert As String,  _
                    ByVal Original_Loan As Boolean,  _
                    ByVal Original_Lease_ID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Lease As Boolean,  _
                    ByVal Original_Payment_type As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Date_Next_Due As Global.System.Nullable(Of Date),  _
                    ByVal Original_Date_Last_Charge As Global.System.Nullable(Of Date),  _
                    ByVal Original_GraceDays As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NoLateFee As Boolean,  _
                    ByVal Original_taxrate As Global.System.Nullable(Of Double),  _
                    ByVal Original_Taxable As Boolean,  _
                    ByVal Original_LegacyID As String,  _
                    ByVal Original_Date_Update As Global.System.Nullable(Of Date),  _
                    ByVal Original_Updated_by As String) As Integer
            If (ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Group_Id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Group_Id.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Property_Id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Property_Id.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Unit_Id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Unit_Id.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Unit_sqft.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Unit_sqft.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Unit_Nbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Unit_Nbr,String)
            End If
            If (OccType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(OccType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (DisplayName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DisplayName,String)
            End If
            If (Business_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Business_Name,String)
            End If
            If (Title Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Title,String)
            End If
            If (First_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(First_name,String)
            End If
            If (MI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MI,String)
            End If
            If (Surname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Surname,String)
            End If
            If (Complement Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Complement,String)
            End If
            If (Title2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Title2,String)
            End If
            If (First_name2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(First_name2,String)
            End If
            If (MI2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MI2,String)
            End If
            If (Surname2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Surname2,String)
            End If
            If (Complement2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Complement2,String)
            End If
            If (Status.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Status.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Address,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Address2,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(State,String)
            End If
            If (Zip_Code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Zip_Code,String)
            End If
            If (Phone_Nbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Phone_Nbr,String)
            End If
            If (Cell_Nbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Cell_Nbr,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Email,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(TINcd,Boolean)
            If (Soc_Sec_Nbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Soc_Sec_Nbr,String)
            End If
            If (Drivers_Lic Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Drivers_Lic,String)
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Picture,Byte())
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Comments,String)
            End If
            If (Nbr_Times_Late.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Nbr_Times_Late.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Nbr_non_Suff_Funds.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Nbr_non_Suff_Funds.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Date_Last_Delinquent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Date_Last_Delinquent.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Security_Deposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Security_Deposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Date_Sec_Deposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Date_Sec_Deposit.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Cleaning_Fee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Cleaning_Fee.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Last_Mo_Deposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Last_Mo_Deposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Last_Update.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Last_Update.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Rent_Charge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Rent_Charge.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Rent_Due.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Rent_Due.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Late_Rent_Due.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Late_Rent_Due.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Prepaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Prepaid.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (OneTime_Charge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(OneTime_Charge.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (OneTime_Due.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(OneTime_Due.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Late_OneTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Late_OneTime.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Late_Fee_Charge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Late_Fee_Charge.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Late_Fee_this_Mo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Late_Fee_this_Mo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Late_Late_Fee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Late_Late_Fee.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Late_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Late_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (CAM_DUE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(CAM_DUE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (CAM_Charge Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(CAM_Charge,String)
            End If
            If (Late_Cam_Due.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Late_Cam_Due.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Current_Balance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Current_Balance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Late_Balance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Late_Balance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (TaxesDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(TaxesDue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (LateTaxes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(LateTaxes.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Received_MTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Received_MTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (YTD_Rent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(YTD_Rent.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(PrintUnit,Boolean)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(PrintProperty,Boolean)
            If (LastRentZero.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(LastRentZero.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (TotalPastDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(TotalPastDue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (NextRentDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(NextRentDue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (MoveInDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(MoveInDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (MoveOutDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(MoveOutDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Use_Alternate,Boolean)
            If (Loan_Amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Loan_Amount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Rate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Rate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Months.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Months.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Pmt_Method.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Pmt_Method.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Origination_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Origination_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Interest_Acct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Interest_Acct,String)
            End If
            If (Principal_Acct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Principal_Acct,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(DD_Enabled,Boolean)
            If (DD_Amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(DD_Amount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (DD_DateProcessed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(DD_DateProcessed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(DD_Processed,Boolean)
            If (Eviction_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Eviction_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Tenant_Occupied,Boolean)
            If (Alert Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Alert,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Loan,Boolean)
            If (Lease_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Lease_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Lease,Boolean)
            If (Payment_type.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Payment_type.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Date_Next_Due.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Date_Next_Due.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Date_Last_Charge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Date_Last_Charge.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (GraceDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(GraceDays.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(NoLateFee,Boolean)
            If (taxrate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(taxrate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Taxable,Boolean)
            If (LegacyID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(LegacyID,String)
            End If
            If (Date_Update.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Date_Update.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Updated_by Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Updated_by,String)
            End If
            If (Original_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_Group_Id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Group_Id.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_Property_Id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Property_Id.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_Unit_Id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Unit_Id.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_Unit_sqft.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Unit_sqft.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_Unit_Nbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Unit_Nbr,String)
            End If
            If (Original_OccType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_OccType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_DisplayName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_DisplayName,String)
            End If
            If (Original_Business_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Business_Name,String)
            End If
            If (Original_Title Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Title,String)
            End If
            If (Original_First_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_First_name,String)
            End If
            If (Original_MI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_MI,String)
            End If
            If (Original_Surname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Surname,String)
            End If
            If (Original_Complement Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Complement,String)
            End If
            If (Original_Title2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Title2,String)
            End If
            If (Original_First_name2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_First_name2,String)
            End If
            If (Original_MI2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_MI2,String)
            End If
            If (Original_Surname2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Surname2,String)
            End If
            If (Original_Complement2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Complement2,String)
            End If
            If (Original_Status.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Status.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Address,String)
            End If
            If (Original_Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Address2,String)
            End If
            If (Original_City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_City,String)
            End If
            If (Original_State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_State,String)
            End If
            If (Original_Zip_Code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Zip_Code,String)
            End If
            If (Original_Phone_Nbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Phone_Nbr,String)
            End If
            If (Original_Cell_Nbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Cell_Nbr,String)
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Email,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_TINcd,Boolean)
            If (Original_Soc_Sec_Nbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Soc_Sec_Nbr,String)
            End If
            If (Original_Drivers_Lic Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Drivers_Lic,String)
            End If
            If (Original_Nbr_Times_Late.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Nbr_Times_Late.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_Nbr_non_Suff_Funds.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Nbr_non_Suff_Funds.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_Date_Last_Delinquent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Date_Last_Delinquent.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_Security_Deposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Security_Deposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_Date_Sec_Deposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Date_Sec_Deposit.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_Cleaning_Fee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Cleaning_Fee.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_Last_Mo_Deposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Last_Mo_Deposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_Last_Update.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Last_Update.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Charge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Rent_Charge.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Due.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Rent_Due.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_Late_Rent_Due.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Late_Rent_Due.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_Prepaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Prepaid.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_OneTime_Charge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_OneTime_Charge.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_OneTime_Due.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_OneTime_Due.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_Late_OneTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Late_OneTime.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_Late_Fee_Charge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_Late_Fee_Charge.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_Late_Fee_this_Mo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Late_Fee_this_Mo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_Late_Late_Fee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_Late_Late_Fee.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_Late_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_Late_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_CAM_DUE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_CAM_DUE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_CAM_Charge Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_CAM_Charge,String)
            End If
            If (Original_Late_Cam_Due.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_Late_Cam_Due.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_Current_Balance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Current_Balance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_Late_Balance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Late_Balance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxesDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_TaxesDue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_LateTaxes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_LateTaxes.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_Received_MTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_Received_MTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_YTD_Rent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_YTD_Rent.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_PrintUnit,Boolean)
            Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_PrintProperty,Boolean)
            If (Original_LastRentZero.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_LastRentZero.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalPastDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_TotalPastDue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_NextRentDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_NextRentDue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_MoveInDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_MoveInDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_MoveOutDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_MoveOutDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_Use_Alternate,Boolean)
            If (Original_Loan_Amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_Loan_Amount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_Rate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Rate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_Months.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_Months.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_Pmt_Method.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Pmt_Method.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_Origination_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_Origination_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_Interest_Acct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_Interest_Acct,String)
            End If
            If (Original_Principal_Acct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_Principal_Acct,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_DD_Enabled,Boolean)
            If (Original_DD_Amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_DD_Amount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_DD_DateProcessed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_DD_DateProcessed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_DD_Processed,Boolean)
            If (Original_Eviction_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_Eviction_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_Tenant_Occupied,Boolean)
            If (Original_Alert Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_Alert,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_Loan,Boolean)
            If (Original_Lease_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_Lease_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_Lease,Boolean)
            If (Original_Payment_type.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_Payment_type.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            If (Original_Date_Next_Due.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_Date_Next_Due.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            End If
            If (Original_Date_Last_Charge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_Date_Last_Charge.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            End If
            If (Original_GraceDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_GraceDays.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_NoLateFee,Boolean)
            If (Original_taxrate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_taxrate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_Taxable,Boolean)
            If (Original_LegacyID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_LegacyID,String)
            End If
            If (Original_Date_Update.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_Date_Update.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            End If
            If (Original_Updated_by Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_Updated_by,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
