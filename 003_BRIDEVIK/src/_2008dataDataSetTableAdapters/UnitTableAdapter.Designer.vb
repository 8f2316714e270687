Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class UnitTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As Global.System.Nullable(Of Global.System.Guid), ByVal Group_Id As Global.System.Nullable(Of Global.System.Guid), ByVal Property_Id As Global.System.Nullable(Of Global.System.Guid), ByVal Unit_Nbr As String, ByVal AC As Boolean, ByVal Clearance As Global.System.Nullable(Of Double), ByVal Sprinklers As Boolean, ByVal LoadingDock As Boolean, ByVal ThreePhase As Boolean, ByVal Usable_Sq_Ft As Global.System.Nullable(Of Integer), ByVal Size_Sq_Ft As Global.System.Nullable(Of Double), ByVal Width As Global.System.Nullable(Of Integer), ByVal Length As Global.System.Nullable(Of Integer), ByVal Description As String, ByVal Available_Date As Global.System.Nullable(Of Date), ByVal Comments As String, ByVal Picture() As Byte, ByVal Status As Global.System.Nullable(Of Integer), ByVal Date_Vacated As Global.System.Nullable(Of Date), ByVal Potential_Rent As Global.System.Nullable(Of Decimal), ByVal Rent_Jan As Global.System.Nullable(Of Decimal), ByVal Rent_Feb As Global.System.Nullable(Of Decimal), ByVal Rent_Mar As Global.System.Nullable(Of Decimal), ByVal Rent_Apr As Global.System.Nullable(Of Decimal), ByVal Rent_May As Global.System.Nullable(Of Decimal), ByVal Rent_Jun As Global.System.Nullable(Of Decimal), ByVal Rent_Jul As Global.System.Nullable(Of Decimal), ByVal Rent_Aug As Global.System.Nullable(Of Decimal), ByVal Rent_Sep As Global.System.Nullable(Of Decimal), ByVal Rent_Oct As Global.System.Nullable(Of Decimal), ByVal Rent_Nov As Global.System.Nullable(Of Decimal), ByVal Rent_Dec As Global.System.Nullable(Of Decimal), ByVal Bedrooms As Global.System.Nullable(Of Integer), ByVal Bathrooms As Global.System.Nullable(Of Double), ByVal Parking_Spaces As Global.System.Nullable(Of Short), ByVal Parking_Assigned As String, ByVal Garages As Global.System.Nullable(Of Short), ByVal Total_rooms As Global.System.Nullable(Of Double), ByVal Pets_Allowed As Boolean, ByVal ADA_Accessible As Boolean, ByVal Freight_Elevator As Boolean, ByVal Elevator As Boolean, ByVal Basement As Boolean, ByVal Washer_Dryer As Boolean, ByVal Floors As Global.System.Nullable(Of Short), ByVal EntryLevel As Global.System.Nullable(Of Short), ByVal Plan() As Byte, ByVal Make As String, ByVal Model As String, ByVal Year As String, ByVal VIN As String, ByVal Picture1() As Byte, ByVal Picture2() As Byte, ByVal Picture3() As Byte, ByVal Picture4() As Byte, ByVal Picture5() As Byte, ByVal Picture6() As Byte, ByVal Commercial As Boolean, ByVal Date_Update As Global.System.Nullable(Of Date), ByVal Updated_by As String) As Integer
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
            If (Unit_Nbr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Unit_Nbr,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(AC,Boolean)
            If (Clearance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Clearance.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Sprinklers,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(LoadingDock,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(ThreePhase,Boolean)
            If (Usable_Sq_Ft.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Usable_Sq_Ft.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Size_Sq_Ft.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Size_Sq_Ft.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Width.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Width.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Length.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Length.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Description,String)
            End If
            If (Available_Date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Available_Date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Comments,String)
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Picture,Byte())
            End If
            If (Status.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Status.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Date_Vacated.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Date_Vacated.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Potential_Rent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Potential_Rent.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Rent_Jan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Rent_Jan.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Rent_Feb.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Rent_Feb.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Rent_Mar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Rent_Mar.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Rent_Apr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Rent_Apr.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Rent_May.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Rent_May.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Rent_Jun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Rent_Jun.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Rent_Jul.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Rent_Jul.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Rent_Aug.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Rent_Aug.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Rent_Sep.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Rent_Sep.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Rent_Oct.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Rent_Oct.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Rent_Nov.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Rent_Nov.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Rent_Dec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Rent_Dec.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Bedrooms.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Bedrooms.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Bathrooms.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Bathrooms.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Parking_Spaces.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Parking_Spaces.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Parking_Assigned Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Parking_Assigned,String)
            End If
            If (Garages.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Garages.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Total_rooms.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Total_rooms.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Pets_Allowed,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(ADA_Accessible,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Freight_Elevator,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Elevator,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Basement,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Washer_Dryer,Boolean)
            If (Floors.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Floors.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (EntryLevel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(EntryLevel.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Plan Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Plan,Byte())
            End If
            If (Make Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Make,String)
            End If
            If (Model Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Model,String)
            End If
            If (Year Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Year,String)
            End If
            If (VIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(VIN,String)
            End If
            If (Picture1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Picture1,Byte())
            End If
            If (Picture2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Picture2,Byte())
            End If
            If (Picture3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Picture3,Byte())
            End If
            If (Picture4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Picture4,Byte())
            End If
            If (Picture5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Picture5,Byte())
            End If
            If (Picture6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Picture6,Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Commercial,Boolean)
            If (Date_Update.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Date_Update.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Updated_by Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Updated_by,String)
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
