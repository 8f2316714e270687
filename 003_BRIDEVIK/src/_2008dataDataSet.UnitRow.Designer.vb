Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UnitRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnit.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableUnit.PictureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.PictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUnit.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Vacated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Date_VacatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Vacated' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Date_VacatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Potential_Rent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Potential_RentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Potential_Rent' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Potential_RentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Jan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_JanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Jan' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Feb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_FebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Feb' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Mar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_MarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Mar' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Apr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_AprColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Apr' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_AprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_May() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_MayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_May' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Jun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_JunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Jun' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_JunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Jul() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_JulColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Jul' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_JulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Aug() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_AugColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Aug' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Sep() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_SepColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Sep' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Oct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_OctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Oct' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Nov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_NovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Nov' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Rent_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Dec' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Rent_DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bedrooms() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUnit.BedroomsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bedrooms' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.BedroomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bathrooms() As Double
            Get
                Try 
                    Return CType(Me(Me.tableUnit.BathroomsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bathrooms' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.BathroomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parking_Spaces() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Parking_SpacesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parking_Spaces' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Parking_SpacesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Garages() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUnit.GaragesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Garages' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.GaragesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_rooms() As Double
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Total_roomsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_rooms' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Total_roomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pets_Allowed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Pets_AllowedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pets_Allowed' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Pets_AllowedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADA_Accessible() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUnit.ADA_AccessibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADA_Accessible' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.ADA_AccessibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Freight_Elevator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Freight_ElevatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Freight_Elevator' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Freight_ElevatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Elevator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUnit.ElevatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elevator' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.ElevatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Basement() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUnit.BasementColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Basement' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.BasementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Washer_Dryer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Washer_DryerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Washer_Dryer' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Washer_DryerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Floors() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUnit.FloorsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Floors' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.FloorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntryLevel() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUnit.EntryLevelColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntryLevel' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.EntryLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plan() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableUnit.PlanColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plan' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.PlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Picture1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture1' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Picture1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Picture2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture2' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Picture2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture3() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Picture3Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture3' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Picture3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture4() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Picture4Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture4' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Picture4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture5() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Picture5Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture5' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Picture5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture6() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Picture6Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture6' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Picture6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Commercial() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUnit.CommercialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commercial' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.CommercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parking_Assigned() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnit.Parking_AssignedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parking_Assigned' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.Parking_AssignedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Make() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnit.MakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Make' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.MakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Model() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnit.ModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Model' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnit.YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Year' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnit.VINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIN' in table 'Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnit.VINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IdNull() As Boolean
            Return Me.IsNull(Me.tableUnit.Group_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IdNull()
            Me(Me.tableUnit.Group_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_IdNull() As Boolean
            Return Me.IsNull(Me.tableUnit.Property_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_IdNull()
            Me(Me.tableUnit.Property_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_NbrNull() As Boolean
            Return Me.IsNull(Me.tableUnit.Unit_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_NbrNull()
            Me(Me.tableUnit.Unit_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACNull() As Boolean
            Return Me.IsNull(Me.tableUnit.ACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACNull()
            Me(Me.tableUnit.ACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClearanceNull() As Boolean
            Return Me.IsNull(Me.tableUnit.ClearanceColumn)
        End Function
        
    End Class
    
End Class
