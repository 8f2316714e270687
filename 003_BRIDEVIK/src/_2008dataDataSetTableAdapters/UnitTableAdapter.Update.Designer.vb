Option Strict Off
Option Explicit On

Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class UnitTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Group_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Property_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Unit_Nbr As String,  _
                    ByVal AC As Boolean,  _
                    ByVal Clearance As Global.System.Nullable(Of Double),  _
                    ByVal Sprinklers As Boolean,  _
                    ByVal LoadingDock As Boolean,  _
                    ByVal ThreePhase As Boolean,  _
                    ByVal Usable_Sq_Ft As Global.System.Nullable(Of Integer),  _
                    ByVal Size_Sq_Ft As Global.System.Nullable(Of Double),  _
                    ByVal Width As Global.System.Nullable(Of Integer),  _
                    ByVal Length As Global.System.Nullable(Of Integer),  _
                    ByVal Description As String,  _
                    ByVal Available_Date As Global.System.Nullable(Of Date),  _
                    ByVal Comments As String,  _
                    ByVal Picture() As Byte,  _
                    ByVal Status As Global.System.Nullable(Of Integer),  _
                    ByVal Date_Vacated As Global.System.Nullable(Of Date),  _
                    ByVal Potential_Rent As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Jan As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Feb As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Mar As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Apr As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_May As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Jun As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Jul As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Aug As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Sep As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Oct As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Nov As Global.System.Nullable(Of Decimal),  _
                    ByVal Rent_Dec As Global.System.Nullable(Of Decimal),  _
                    ByVal Bedrooms As Global.System.Nullable(Of Integer),  _
                    ByVal Bathrooms As Global.System.Nullable(Of Double),  _
                    ByVal Parking_Spaces As Global.System.Nullable(Of Short),  _
                    ByVal Parking_Assigned As String,  _
                    ByVal Garages As Global.System.Nullable(Of Short),  _
                    ByVal Total_rooms As Global.System.Nullable(Of Double),  _
                    ByVal Pets_Allowed As Boolean,  _
                    ByVal ADA_Accessible As Boolean,  _
                    ByVal Freight_Elevator As Boolean,  _
                    ByVal Elevator As Boolean,  _
                    ByVal Basement As Boolean,  _
                    ByVal Washer_Dryer As Boolean,  _
                    ByVal Floors As Global.System.Nullable(Of Short),  _
                    ByVal EntryLevel As Global.System.Nullable(Of Short),  _
                    ByVal Plan() As Byte,  _
                    ByVal Make As String,  _
                    ByVal Model As String,  _
                    ByVal Year As String,  _
                    ByVal VIN As String,  _
                    ByVal Picture1() As Byte,  _
                    ByVal Picture2() As Byte,  _
                    ByVal Picture3() As Byte,  _
                    ByVal Picture4() As Byte,  _
                    ByVal Picture5() As Byte,  _
                    ByVal Picture6() As Byte,  _
                    ByVal Commercial As Boolean,  _
                    ByVal Date_Update As Global.System.Nullable(Of Date),  _
                    ByVal Updated_by As String,  _
                    ByVal Original_ID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Group_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Property_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Unit_Nbr As String,  _
                    ByVal Original_AC As Boolean,  _
                    ByVal Original_Clearance As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sprinklers As Boolean,  _
                    ByVal Original_LoadingDock As Boolean,  _
                    ByVal Original_ThreePhase As Boolean,  _
                    ByVal Original_Usable_Sq_Ft As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Size_Sq_Ft As Global.System.Nullable(Of Double),  _
                    ByVal Original_Width As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Length As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Description As String,  _
                    ByVal Original_Available_Date As Global.System.Nullable(Of Date),  _
                    ByVal Original_Status As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Date_Vacated As Global.System.Nullable(Of Date),  _
                    ByVal Original_Potential_Rent As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Jan As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Feb As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Mar As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Apr As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_May As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Jun As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Jul As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Aug As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Sep As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Oct As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Nov As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Rent_Dec As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Bedrooms As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Bathrooms As Global.System.Nullable(Of Double),  _
                    ByVal Original_Parking_Spaces As Global.System.Nullable(Of Short),  _
                    ByVal Original_Parking_Assigned As String,  _
                    ByVal Original_Garages As Global.System.Nullable(Of Short),  _
                    ByVal Original_Total_rooms As Global.System.Nullable(Of Double),  _
                    ByVal Original_Pets_Allowed As Boolean,  _
                    ByVal Original_ADA_Accessible As Boolean,  _
                    ByVal Original_Freight_Elevator As Boolean,  _
                    ByVal Original_Elevator As Boolean,  _
                    ByVal Original_Basement As Boolean,  _
                    ByVal Original_Washer_Dryer As Boolean,  _
                    ByVal Original_Floors As Global.System.Nullable(Of Short),  _
                    ByVal Original_EntryLevel As Global.System.Nullable(Of Short),  _
                    ByVal Original_Make As String,  _
                    ByVal Original_Model As String,  _
                    ByVal Original_Year As String,  _
                    ByVal Original_VIN As String,  _
                    ByVal Original_Commercial As Boolean,  _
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
            If (Unit_Nbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Unit_Nbr,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AC,Boolean)
            If (Clearance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Clearance.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Sprinklers,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LoadingDock,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ThreePhase,Boolean)
            If (Usable_Sq_Ft.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Usable_Sq_Ft.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Size_Sq_Ft.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Size_Sq_Ft.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Width.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Width.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Length.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Length.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Description,String)
            End If
            If (Available_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Available_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Comments,String)
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Picture,Byte())
            End If
            If (Status.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Status.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Date_Vacated.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Date_Vacated.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Potential_Rent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Potential_Rent.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Rent_Jan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Rent_Jan.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Rent_Feb.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Rent_Feb.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Rent_Mar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Rent_Mar.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Rent_Apr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Rent_Apr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Rent_May.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Rent_May.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Rent_Jun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Rent_Jun.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Rent_Jul.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Rent_Jul.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Rent_Aug.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Rent_Aug.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Rent_Sep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Rent_Sep.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Rent_Oct.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Rent_Oct.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Rent_Nov.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Rent_Nov.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Rent_Dec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Rent_Dec.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Bedrooms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Bedrooms.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Bathrooms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Bathrooms.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Parking_Spaces.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Parking_Spaces.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Parking_Assigned Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Parking_Assigned,String)
            End If
            If (Garages.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Garages.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Total_rooms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Total_rooms.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Pets_Allowed,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ADA_Accessible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Freight_Elevator,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Elevator,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Basement,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Washer_Dryer,Boolean)
            If (Floors.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Floors.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (EntryLevel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(EntryLevel.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Plan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Plan,Byte())
            End If
            If (Make Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Make,String)
            End If
            If (Model Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Model,String)
            End If
            If (Year Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Year,String)
            End If
            If (VIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(VIN,String)
            End If
            If (Picture1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Picture1,Byte())
            End If
            If (Picture2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Picture2,Byte())
            End If
            If (Picture3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Picture3,Byte())
            End If
            If (Picture4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Picture4,Byte())
            End If
            If (Picture5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Picture5,Byte())
            End If
            If (Picture6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Picture6,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Commercial,Boolean)
            If (Date_Update.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Date_Update.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Updated_by Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Updated_by,String)
            End If
            If (Original_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_Group_Id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Group_Id.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_Property_Id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Property_Id.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_Unit_Nbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Unit_Nbr,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_AC,Boolean)
            If (Original_Clearance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Clearance.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Sprinklers,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_LoadingDock,Boolean)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_ThreePhase,Boolean)
            If (Original_Usable_Sq_Ft.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Usable_Sq_Ft.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_Size_Sq_Ft.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Size_Sq_Ft.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_Width.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Width.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_Length.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Length.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Description,String)
            End If
            If (Original_Available_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Available_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_Status.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Status.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_Date_Vacated.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Date_Vacated.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_Potential_Rent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Potential_Rent.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Jan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Rent_Jan.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Feb.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Rent_Feb.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Mar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Rent_Mar.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Apr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Rent_Apr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_May.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Rent_May.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Jun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Rent_Jun.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Jul.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Rent_Jul.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Aug.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Rent_Aug.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Sep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Rent_Sep.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Oct.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Rent_Oct.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Nov.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Rent_Nov.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_Rent_Dec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Rent_Dec.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_Bedrooms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Bedrooms.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_Bathrooms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Bathrooms.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_Parking_Spaces.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Parking_Spaces.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_Parking_Assigned Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Parking_Assigned,String)
            End If
            If (Original_Garages.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Garages.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_Total_rooms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Total_rooms.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Pets_Allowed,Boolean)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_ADA_Accessible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Freight_Elevator,Boolean)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Elevator,Boolean)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Basement,Boolean)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Washer_Dryer,Boolean)
            If (Original_Floors.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Floors.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_EntryLevel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_EntryLevel.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_Make Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Make,String)
            End If
            If (Original_Model Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Model,String)
            End If
            If (Original_Year Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Year,String)
            End If
            If (Original_VIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_VIN,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Commercial,Boolean)
            If (Original_Date_Update.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Date_Update.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_Updated_by Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Updated_by,String)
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
