Option Strict Off
Option Explicit On

Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class PropertyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As Global.System.Nullable(Of Global.System.Guid), ByVal Group_Id As Global.System.Nullable(Of Global.System.Guid), ByVal Property_Name As String, ByVal Address_1 As String, ByVal Address_2 As String, ByVal City As String, ByVal State As String, ByVal Zip_Code As String, ByVal Site_Manager As String, ByVal Managers_Phone As String, ByVal AutoLate As Boolean, ByVal AutoBill As Boolean, ByVal Picture1() As Byte, ByVal Picture2() As Byte, ByVal Picture3() As Byte, ByVal Picture4() As Byte, ByVal Picture5() As Byte, ByVal Picture6() As Byte, ByVal Comments As String, ByVal Property_Desc As String, ByVal Minimum_Cash_Bal As Global.System.Nullable(Of Decimal), ByVal Number_Units As Global.System.Nullable(Of Double), ByVal Bldg_Sq_Ft As Global.System.Nullable(Of Double), ByVal Land_Sq_Ft As Global.System.Nullable(Of Double), ByVal Rent_Sq_Ft As Global.System.Nullable(Of Double), ByVal Range As String, ByVal Township As String, ByVal BookPage As String, ByVal County As String, ByVal Division As String, ByVal Lot As String, ByVal Municipality As String, ByVal Block As String, ByVal APN As String, ByVal Legal_Desc As String, ByVal Property_Cost As Global.System.Nullable(Of Double), ByVal Market_Value As Global.System.Nullable(Of Double), ByVal Zoning As String, ByVal Lease_Agent As String, ByVal Lease_Phone As String, ByVal Parking_Spaces As Global.System.Nullable(Of Double), ByVal Mgmt_Logo() As Byte, ByVal Mgmt_Name As String, ByVal Mgmt_Address As String, ByVal Mgmt_City As String, ByVal Mgmt_State As String, ByVal Mgmt_Zip As String, ByVal Mgmt_Phone As String, ByVal Mgmt_TINCD As Global.System.Nullable(Of Integer), ByVal Mgmt_TIN As String, ByVal Mgmt_Percent As Global.System.Nullable(Of Double), ByVal Mgmt_Fixed As Global.System.Nullable(Of Decimal), ByVal mgmt_Format As Global.System.Nullable(Of Integer), ByVal Mgmt_Formula As String, ByVal Update_date As Global.System.Nullable(Of Date), ByVal AcctProcessed As String, ByVal DefaultGraceDays As Global.System.Nullable(Of Integer), ByVal DefaultLateFee As Global.System.Nullable(Of Decimal), ByVal LateFeeThreshold As Global.System.Nullable(Of Decimal), ByVal Total_Income As Global.System.Nullable(Of Decimal), ByVal Report_Heading As String, ByVal Report_Footing As String, ByVal Watermark As String, ByVal Billing_Memo As String, ByVal Bank_Id As String, ByVal Date_Update As Global.System.Nullable(Of Date), ByVal Updated_by As String, ByVal DateReserveStudy As Global.System.Nullable(Of Date), ByVal PercentDelinquent As Global.System.Nullable(Of Decimal), ByVal PercentRentals As Global.System.Nullable(Of Decimal), ByVal PercentCommercial As Global.System.Nullable(Of Decimal)) As Integer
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
            If (Property_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Property_Name,String)
            End If
            If (Address_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Address_1,String)
            End If
            If (Address_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Address_2,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(State,String)
            End If
            If (Zip_Code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Zip_Code,String)
            End If
            If (Site_Manager Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Site_Manager,String)
            End If
            If (Managers_Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Managers_Phone,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(AutoLate,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(AutoBill,Boolean)
            If (Picture1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Picture1,Byte())
            End If
            If (Picture2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Picture2,Byte())
            End If
            If (Picture3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Picture3,Byte())
            End If
            If (Picture4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Picture4,Byte())
            End If
            If (Picture5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Picture5,Byte())
            End If
            If (Picture6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Picture6,Byte())
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Comments,String)
            End If
            If (Property_Desc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Property_Desc,String)
            End If
            If (Minimum_Cash_Bal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Minimum_Cash_Bal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Number_Units.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Number_Units.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Bldg_Sq_Ft.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Bldg_Sq_Ft.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Land_Sq_Ft.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Land_Sq_Ft.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Rent_Sq_Ft.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Rent_Sq_Ft.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Range Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Range,String)
            End If
            If (Township Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Township,String)
            End If
            If (BookPage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(BookPage,String)
            End If
            If (County Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(County,String)
            End If
            If (Division Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Division,String)
            End If
            If (Lot Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Lot,String)
            End If
            If (Municipality Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Municipality,String)
            End If
            If (Block Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Block,String)
            End If
            If (APN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(APN,String)
            End If
            If (Legal_Desc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Legal_Desc,String)
            End If
            If (Property_Cost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Property_Cost.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Market_Value.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Market_Value.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Zoning Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Zoning,String)
            End If
            If (Lease_Agent Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Lease_Agent,String)
            End If
            If (Lease_Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Lease_Phone,String)
            End If
            If (Parking_Spaces.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Parking_Spaces.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Mgmt_Logo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Mgmt_Logo,Byte())
            End If
            If (Mgmt_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Mgmt_Name,String)
            End If
            If (Mgmt_Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Mgmt_Address,String)
            End If
            If (Mgmt_City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Mgmt_City,String)
            End If
            If (Mgmt_State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Mgmt_State,String)
            End If
            If (Mgmt_Zip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Mgmt_Zip,String)
            End If
            If (Mgmt_Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Mgmt_Phone,String)
            End If
            If (Mgmt_TINCD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Mgmt_TINCD.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Mgmt_TIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Mgmt_TIN,String)
            End If
            If (Mgmt_Percent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Mgmt_Percent.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Mgmt_Fixed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Mgmt_Fixed.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (mgmt_Format.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(mgmt_Format.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Mgmt_Formula Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Mgmt_Formula,String)
            End If
            If (Update_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Update_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (AcctProcessed Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(AcctProcessed,String)
            End If
            If (DefaultGraceDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(DefaultGraceDays.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (DefaultLateFee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(DefaultLateFee.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (LateFeeThreshold.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(LateFeeThreshold.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Total_Income.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Total_Income.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Report_Heading Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Report_Heading,String)
            End If
            If (Report_Footing Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Report_Footing,String)
            End If
            If (Watermark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Watermark,String)
            End If
            If (Billing_Memo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Billing_Memo,String)
            End If
            If (Bank_Id Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(Bank_Id,String)
            End If
            If (Date_Update.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Date_Update.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Updated_by Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Updated_by,String)
            End If
            If (DateReserveStudy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(DateReserveStudy.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (PercentDelinquent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(PercentDelinquent.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (PercentRentals.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(PercentRentals.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PercentCommercial.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(PercentCommercial.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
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
