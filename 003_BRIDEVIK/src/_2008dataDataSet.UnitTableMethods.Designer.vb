Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UnitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UnitRow
            Get
                Return CType(Me.Rows(index),UnitRow)
            End Get
        End Property
        
        Public Event UnitRowChanging As UnitRowChangeEventHandler
        
        Public Event UnitRowChanged As UnitRowChangeEventHandler
        
        Public Event UnitRowDeleting As UnitRowChangeEventHandler
        
        Public Event UnitRowDeleted As UnitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUnitRow(ByVal row As UnitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUnitRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Group_Id As System.Guid,  _
                    ByVal Property_Id As System.Guid,  _
                    ByVal Unit_Nbr As String,  _
                    ByVal AC As Boolean,  _
                    ByVal Clearance As Double,  _
                    ByVal Sprinklers As Boolean,  _
                    ByVal LoadingDock As Boolean,  _
                    ByVal ThreePhase As Boolean,  _
                    ByVal Usable_Sq_Ft As Integer,  _
                    ByVal Size_Sq_Ft As Double,  _
                    ByVal Width As Integer,  _
                    ByVal Length As Integer,  _
                    ByVal Description As String,  _
                    ByVal Available_Date As Date,  _
                    ByVal Comments As String,  _
                    ByVal Picture() As Byte,  _
                    ByVal Status As Integer,  _
                    ByVal Date_Vacated As Date,  _
                    ByVal Potential_Rent As Decimal,  _
                    ByVal Rent_Jan As Decimal,  _
                    ByVal Rent_Feb As Decimal,  _
                    ByVal Rent_Mar As Decimal,  _
                    ByVal Rent_Apr As Decimal,  _
                    ByVal Rent_May As Decimal,  _
                    ByVal Rent_Jun As Decimal,  _
                    ByVal Rent_Jul As Decimal,  _
                    ByVal Rent_Aug As Decimal,  _
                    ByVal Rent_Sep As Decimal,  _
                    ByVal Rent_Oct As Decimal,  _
                    ByVal Rent_Nov As Decimal,  _
                    ByVal Rent_Dec As Decimal,  _
                    ByVal Bedrooms As Integer,  _
                    ByVal Bathrooms As Double,  _
                    ByVal Parking_Spaces As Short,  _
                    ByVal Garages As Short,  _
                    ByVal Total_rooms As Double,  _
                    ByVal Pets_Allowed As Boolean,  _
                    ByVal ADA_Accessible As Boolean,  _
                    ByVal Freight_Elevator As Boolean,  _
                    ByVal Elevator As Boolean,  _
                    ByVal Basement As Boolean,  _
                    ByVal Washer_Dryer As Boolean,  _
                    ByVal Floors As Short,  _
                    ByVal EntryLevel As Short,  _
                    ByVal Plan() As Byte,  _
                    ByVal Picture1() As Byte,  _
                    ByVal Picture2() As Byte,  _
                    ByVal Picture3() As Byte,  _
                    ByVal Picture4() As Byte,  _
                    ByVal Picture5() As Byte,  _
                    ByVal Picture6() As Byte,  _
                    ByVal Commercial As Boolean,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String,  _
                    ByVal Parking_Assigned As String,  _
                    ByVal Make As String,  _
                    ByVal Model As String,  _
                    ByVal Year As String,  _
                    ByVal VIN As String) As UnitRow
            Dim rowUnitRow As UnitRow = CType(Me.NewRow,UnitRow)
            Dim columnValuesArray() As Object = New Object() {ID, Group_Id, Property_Id, Unit_Nbr, AC, Clearance, Sprinklers, LoadingDock, ThreePhase, Usable_Sq_Ft, Size_Sq_Ft, Width, Length, Description, Available_Date, Comments, Picture, Status, Date_Vacated, Potential_Rent, Rent_Jan, Rent_Feb, Rent_Mar, Rent_Apr, Rent_May, Rent_Jun, Rent_Jul, Rent_Aug, Rent_Sep, Rent_Oct, Rent_Nov, Rent_Dec, Bedrooms, Bathrooms, Parking_Spaces, Garages, Total_rooms, Pets_Allowed, ADA_Accessible, Freight_Elevator, Elevator, Basement, Washer_Dryer, Floors, EntryLevel, Plan, Picture1, Picture2, Picture3, Picture4, Picture5, Picture6, Commercial, Date_Update, Updated_by, Parking_Assigned, Make, Model, Year, VIN}
            rowUnitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUnitRow)
            Return rowUnitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As UnitRow
            Return CType(Me.Rows.Find(New Object() {ID}),UnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UnitDataTable = CType(MyBase.Clone,UnitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UnitDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnGroup_Id = Me.Columns("Group_Id")
            Me.columnProperty_Id = Me.Columns("Property_Id")
            Me.columnUnit_Nbr = Me.Columns("Unit_Nbr")
            Me.columnAC = Me.Columns("AC")
            Me.columnClearance = Me.Columns("Clearance")
            Me.columnSprinklers = Me.Columns("Sprinklers")
            Me.columnLoadingDock = Me.Columns("LoadingDock")
            Me.columnThreePhase = Me.Columns("ThreePhase")
            Me.columnUsable_Sq_Ft = Me.Columns("Usable_Sq_Ft")
            Me.columnSize_Sq_Ft = Me.Columns("Size_Sq_Ft")
            Me.columnWidth = Me.Columns("Width")
            Me.columnLength = Me.Columns("Length")
            Me.columnDescription = Me.Columns("Description")
            Me.columnAvailable_Date = Me.Columns("Available_Date")
            Me.columnComments = Me.Columns("Comments")
            Me.columnPicture = Me.Columns("Picture")
            Me.columnStatus = Me.Columns("Status")
            Me.columnDate_Vacated = Me.Columns("Date_Vacated")
            Me.columnPotential_Rent = Me.Columns("Potential_Rent")
            Me.columnRent_Jan = Me.Columns("Rent_Jan")
            Me.columnRent_Feb = Me.Columns("Rent_Feb")
            Me.columnRent_Mar = Me.Columns("Rent_Mar")
            Me.columnRent_Apr = Me.Columns("Rent_Apr")
            Me.columnRent_May = Me.Columns("Rent_May")
            Me.columnRent_Jun = Me.Columns("Rent_Jun")
            Me.columnRent_Jul = Me.Columns("Rent_Jul")
            Me.columnRent_Aug = Me.Columns("Rent_Aug")
            Me.columnRent_Sep = Me.Columns("Rent_Sep")
            Me.columnRent_Oct = Me.Columns("Rent_Oct")
            Me.columnRent_Nov = Me.Columns("Rent_Nov")
            Me.columnRent_Dec = Me.Columns("Rent_Dec")
            Me.columnBedrooms = Me.Columns("Bedrooms")
            Me.columnBathrooms = Me.Columns("Bathrooms")
            Me.columnParking_Spaces = Me.Columns("Parking_Spaces")
            Me.columnGarages = Me.Columns("Garages")
            Me.columnTotal_rooms = Me.Columns("Total_rooms")
            Me.columnPets_Allowed = Me.Columns("Pets_Allowed")
            Me.columnADA_Accessible = Me.Columns("ADA_Accessible")
            Me.columnFreight_Elevator = Me.Columns("Freight_Elevator")
            Me.columnElevator = Me.Columns("Elevator")
            Me.columnBasement = Me.Columns("Basement")
            Me.columnWasher_Dryer = Me.Columns("Washer_Dryer")
            Me.columnFloors = Me.Columns("Floors")
            Me.columnEntryLevel = Me.Columns("EntryLevel")
            Me.columnPlan = Me.Columns("Plan")
            Me.columnPicture1 = Me.Columns("Picture1")
            Me.columnPicture2 = Me.Columns("Picture2")
            Me.columnPicture3 = Me.Columns("Picture3")
            Me.columnPicture4 = Me.Columns("Picture4")
            Me.columnPicture5 = Me.Columns("Picture5")
            Me.columnPicture6 = Me.Columns("Picture6")
            Me.columnCommercial = Me.Columns("Commercial")
            Me.columnDate_Update = Me.Columns("Date_Update")
            Me.columnUpdated_by = Me.Columns("Updated_by")
            Me.columnParking_Assigned = Me.Columns("Parking_Assigned")
            Me.columnMake = Me.Columns("Make")
            Me.columnModel = Me.Columns("Model")
            Me.columnYear = Me.Columns("Year")
            Me.columnVIN = Me.Columns("VIN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnGroup_Id = New Global.System.Data.DataColumn("Group_Id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGroup_Id)
            Me.columnProperty_Id = New Global.System.Data.DataColumn("Property_Id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProperty_Id)
            Me.columnUnit_Nbr = New Global.System.Data.DataColumn("Unit_Nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUnit_Nbr)
            Me.columnAC = New Global.System.Data.DataColumn("AC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAC)
            Me.columnClearance = New Global.System.Data.DataColumn("Clearance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnClearance)
            Me.columnSprinklers = New Global.System.Data.DataColumn("Sprinklers", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSprinklers)
            Me.columnLoadingDock = New Global.System.Data.DataColumn("LoadingDock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLoadingDock)
            Me.columnThreePhase = New Global.System.Data.DataColumn("ThreePhase", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnThreePhase)
            Me.columnUsable_Sq_Ft = New Global.System.Data.DataColumn("Usable_Sq_Ft", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUsable_Sq_Ft)
            Me.columnSize_Sq_Ft = New Global.System.Data.DataColumn("Size_Sq_Ft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSize_Sq_Ft)
            Me.columnWidth = New Global.System.Data.DataColumn("Width", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnWidth)
            Me.columnLength = New Global.System.Data.DataColumn("Length", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLength)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDescription)
            Me.columnAvailable_Date = New Global.System.Data.DataColumn("Available_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAvailable_Date)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnComments)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPicture)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnStatus)
            Me.columnDate_Vacated = New Global.System.Data.DataColumn("Date_Vacated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDate_Vacated)
            Me.columnPotential_Rent = New Global.System.Data.DataColumn("Potential_Rent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPotential_Rent)
            Me.columnRent_Jan = New Global.System.Data.DataColumn("Rent_Jan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_Jan)
            Me.columnRent_Feb = New Global.System.Data.DataColumn("Rent_Feb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_Feb)
            Me.columnRent_Mar = New Global.System.Data.DataColumn("Rent_Mar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_Mar)
            Me.columnRent_Apr = New Global.System.Data.DataColumn("Rent_Apr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_Apr)
            Me.columnRent_May = New Global.System.Data.DataColumn("Rent_May", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_May)
            Me.columnRent_Jun = New Global.System.Data.DataColumn("Rent_Jun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_Jun)
            Me.columnRent_Jul = New Global.System.Data.DataColumn("Rent_Jul", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_Jul)
            Me.columnRent_Aug = New Global.System.Data.DataColumn("Rent_Aug", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_Aug)
            Me.columnRent_Sep = New Global.System.Data.DataColumn("Rent_Sep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_Sep)
            Me.columnRent_Oct = New Global.System.Data.DataColumn("Rent_Oct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_Oct)
            Me.columnRent_Nov = New Global.System.Data.DataColumn("Rent_Nov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_Nov)
            Me.columnRent_Dec = New Global.System.Data.DataColumn("Rent_Dec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRent_Dec)
            Me.columnBedrooms = New Global.System.Data.DataColumn("Bedrooms", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBedrooms)
            Me.columnBathrooms = New Global.System.Data.DataColumn("Bathrooms", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBathrooms)
            Me.columnParking_Spaces = New Global.System.Data.DataColumn("Parking_Spaces", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParking_Spaces)
            Me.columnGarages = New Global.System.Data.DataColumn("Garages", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGarages)
            Me.columnTotal_rooms = New Global.System.Data.DataColumn("Total_rooms", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTotal_rooms)
            Me.columnPets_Allowed = New Global.System.Data.DataColumn("Pets_Allowed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPets_Allowed)
            Me.columnADA_Accessible = New Global.System.Data.DataColumn("ADA_Accessible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnADA_Accessible)
            Me.columnFreight_Elevator = New Global.System.Data.DataColumn("Freight_Elevator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFreight_Elevator)
            Me.columnElevator = New Global.System.Data.DataColumn("Elevator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnElevator)
            Me.columnBasement = New Global.System.Data.DataColumn("Basement", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBasement)
            Me.columnWasher_Dryer = New Global.System.Data.DataColumn("Washer_Dryer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnWasher_Dryer)
            Me.columnFloors = New Global.System.Data.DataColumn("Floors", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFloors)
            Me.columnEntryLevel = New Global.System.Data.DataColumn("EntryLevel", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEntryLevel)
            Me.columnPlan = New Global.System.Data.DataColumn("Plan", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPlan)
            Me.columnPicture1 = New Global.System.Data.DataColumn("Picture1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPicture1)
            Me.columnPicture2 = New Global.System.Data.DataColumn("Picture2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPicture2)
            Me.columnPicture3 = New Global.System.Data.DataColumn("Picture3", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPicture3)
            Me.columnPicture4 = New Global.System.Data.DataColumn("Picture4", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPicture4)
            Me.columnPicture5 = New Global.System.Data.DataColumn("Picture5", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPicture5)
            Me.columnPicture6 = New Global.System.Data.DataColumn("Picture6", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPicture6)
            Me.columnCommercial = New Global.System.Data.DataColumn("Commercial", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCommercial)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUpdated_by)
            Me.columnParking_Assigned = New Global.System.Data.DataColumn("Parking_Assigned", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParking_Assigned)
            Me.columnMake = New Global.System.Data.DataColumn("Make", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMake)
            Me.columnModel = New Global.System.Data.DataColumn("Model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnModel)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYear)
            Me.columnVIN = New Global.System.Data.DataColumn("VIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVIN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnUnit_Nbr.MaxLength = 50
            Me.columnDescription.MaxLength = 60
            Me.columnComments.MaxLength = 536870910
            Me.columnUpdated_by.MaxLength = 50
            Me.columnParking_Assigned.MaxLength = 60
            Me.columnMake.MaxLength = 60
            Me.columnModel.MaxLength = 60
            Me.columnYear.MaxLength = 4
            Me.columnVIN.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUnitRow() As UnitRow
            Return CType(Me.NewRow,UnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UnitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UnitRowChangedEvent) Is Nothing) Then
                RaiseEvent UnitRowChanged(Me, New UnitRowChangeEvent(CType(e.Row,UnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UnitRowChangingEvent) Is Nothing) Then
                RaiseEvent UnitRowChanging(Me, New UnitRowChangeEvent(CType(e.Row,UnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UnitRowDeletedEvent) Is Nothing) Then
                RaiseEvent UnitRowDeleted(Me, New UnitRowChangeEvent(CType(e.Row,UnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UnitRowDeletingEvent) Is Nothing) Then
                RaiseEvent UnitRowDeleting(Me, New UnitRowChangeEvent(CType(e.Row,UnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUnitRow(ByVal row As UnitRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As _2008dataDataSet = New _2008dataDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UnitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UserFieldsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUnit_ID As Global.System.Data.DataColumn
        
        Private columnVendor_ID As Global.System.Data.DataColumn
        
        Private columnTenant_ID As Global.System.Data.DataColumn
        
        Private columnOwner_ID As Global.System.Data.DataColumn
        
        Private columnUser_Title As Global.System.Data.DataColumn
        
        Private columnUser_Format As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnUser_Length As Global.System.Data.DataColumn
        
        Private columnValue As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFieldNum As Global.System.Data.DataColumn
        
        Private columnGroup_ID As Global.System.Data.DataColumn
        
        Private columnProperty_ID As Global.System.Data.DataColumn
        
        Private columnTenant As Global.System.Data.DataColumn
        
        Private columnProperty As Global.System.Data.DataColumn
        
        Private columnOwner As Global.System.Data.DataColumn
        
        Private columnUnit As Global.System.Data.DataColumn
        
        Private columnVendor As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UserFields"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event UserFieldsRowChanging As UserFieldsRowChangeEventHandler
        
        Public Event UserFieldsRowChanged As UserFieldsRowChangeEventHandler
        
        Public Event UserFieldsRowDeleting As UserFieldsRowChangeEventHandler
        
        Public Event UserFieldsRowDeleted As UserFieldsRowChangeEventHandler
        
    End Class
    
End Class
