' Defines two typed DataTables for a typed DataSet: a Property table and a Receipts table. For the
' Property table, InitClass builds the column schema, keys, length limits and defaults. Row
' factory overrides make every row the table creates a PropertyRow, and the four row event
' overrides pass each base DataTable event on to a matching typed event. GetTypedTableSchema gives
' XML serialization a schema for the table and adds the DataSet schema to the caller's set only
' when no byte-identical copy is already there. The Receipts table holds its DataColumn fields,
' constructors that run InitClass between BeginInit and EndInit, and read-only accessors for each
' column.
Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the Property table's schema. Each DataColumn gets a name and CLR type, no
        ''' expression, and MappingType.Element, so it is written as a child element in XML. Columns
        ''' take ordinals in the order they are added: ID is 0, Group_Id is 1, Property_Name is 2,
        ''' and so on. Moving an Add call changes those ordinals and the XML element order.
        ''' Constraints, limits and defaults come after all the columns exist, because they refer to
        ''' the column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' ID is a Guid column. Later steps make it non-null, unique and the primary key.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnGroup_Id = New Global.System.Data.DataColumn("Group_Id", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_Id)
            Me.columnProperty_Name = New Global.System.Data.DataColumn("Property_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_Name)
            Me.columnAddress_1 = New Global.System.Data.DataColumn("Address_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_1)
            Me.columnAddress_2 = New Global.System.Data.DataColumn("Address_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZip_Code = New Global.System.Data.DataColumn("Zip_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip_Code)
            Me.columnSite_Manager = New Global.System.Data.DataColumn("Site_Manager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSite_Manager)
            Me.columnManagers_Phone = New Global.System.Data.DataColumn("Managers_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManagers_Phone)
            ' AutoLate and AutoBill are Boolean columns. They hold True, False or DBNull, and
            ' start as DBNull in a new row because no default is set.
            Me.columnAutoLate = New Global.System.Data.DataColumn("AutoLate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLate)
            Me.columnAutoBill = New Global.System.Data.DataColumn("AutoBill", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoBill)
            ' The Picture1 to Picture6 columns hold raw Byte() arrays. No MaxLength is set on
            ' them, so no size limit is checked here.
            Me.columnPicture1 = New Global.System.Data.DataColumn("Picture1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture1)
            Me.columnPicture2 = New Global.System.Data.DataColumn("Picture2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture2)
            Me.columnPicture3 = New Global.System.Data.DataColumn("Picture3", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture3)
            Me.columnPicture4 = New Global.System.Data.DataColumn("Picture4", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture4)
            Me.columnPicture5 = New Global.System.Data.DataColumn("Picture5", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture5)
            Me.columnPicture6 = New Global.System.Data.DataColumn("Picture6", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture6)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnProperty_Desc = New Global.System.Data.DataColumn("Property_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_Desc)
            ' Minimum_Cash_Bal uses Decimal, which stores base-10 values exactly. Double columns
            ' such as Number_Units are binary floating point, so a value like 0.1 is stored only
            ' approximately.
            Me.columnMinimum_Cash_Bal = New Global.System.Data.DataColumn("Minimum_Cash_Bal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimum_Cash_Bal)
            Me.columnNumber_Units = New Global.System.Data.DataColumn("Number_Units", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_Units)
            Me.columnBldg_Sq_Ft = New Global.System.Data.DataColumn("Bldg_Sq_Ft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBldg_Sq_Ft)
            Me.columnLand_Sq_Ft = New Global.System.Data.DataColumn("Land_Sq_Ft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLand_Sq_Ft)
            Me.columnRent_Sq_Ft = New Global.System.Data.DataColumn("Rent_Sq_Ft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRent_Sq_Ft)
            Me.columnRange = New Global.System.Data.DataColumn("Range", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange)
            Me.columnTownship = New Global.System.Data.DataColumn("Township", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTownship)
            Me.columnBookPage = New Global.System.Data.DataColumn("BookPage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookPage)
            Me.columnCounty = New Global.System.Data.DataColumn("County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounty)
            Me.columnDivision = New Global.System.Data.DataColumn("Division", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivision)
            Me.columnLot = New Global.System.Data.DataColumn("Lot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLot)
            Me.columnMunicipality = New Global.System.Data.DataColumn("Municipality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipality)
            Me.columnBlock = New Global.System.Data.DataColumn("Block", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock)
            Me.columnAPN = New Global.System.Data.DataColumn("APN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPN)
            Me.columnLegal_Desc = New Global.System.Data.DataColumn("Legal_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegal_Desc)
            Me.columnProperty_Cost = New Global.System.Data.DataColumn("Property_Cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_Cost)
            Me.columnMarket_Value = New Global.System.Data.DataColumn("Market_Value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarket_Value)
            Me.columnZoning = New Global.System.Data.DataColumn("Zoning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZoning)
            Me.columnLease_Agent = New Global.System.Data.DataColumn("Lease_Agent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLease_Agent)
            Me.columnLease_Phone = New Global.System.Data.DataColumn("Lease_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLease_Phone)
            Me.columnParking_Spaces = New Global.System.Data.DataColumn("Parking_Spaces", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParking_Spaces)
            Me.columnMgmt_Logo = New Global.System.Data.DataColumn("Mgmt_Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_Logo)
            Me.columnMgmt_Name = New Global.System.Data.DataColumn("Mgmt_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_Name)
            Me.columnMgmt_Address = New Global.System.Data.DataColumn("Mgmt_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_Address)
            Me.columnMgmt_City = New Global.System.Data.DataColumn("Mgmt_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_City)
            Me.columnMgmt_State = New Global.System.Data.DataColumn("Mgmt_State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_State)
            Me.columnMgmt_Zip = New Global.System.Data.DataColumn("Mgmt_Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_Zip)
            Me.columnMgmt_Phone = New Global.System.Data.DataColumn("Mgmt_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_Phone)
            ' Mgmt_TINCD is an Integer column. Mgmt_TIN, added next, is a String column limited to
            ' 12 characters further down.
            Me.columnMgmt_TINCD = New Global.System.Data.DataColumn("Mgmt_TINCD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_TINCD)
            Me.columnMgmt_TIN = New Global.System.Data.DataColumn("Mgmt_TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_TIN)
            Me.columnMgmt_Percent = New Global.System.Data.DataColumn("Mgmt_Percent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_Percent)
            Me.columnMgmt_Fixed = New Global.System.Data.DataColumn("Mgmt_Fixed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_Fixed)
            Me.columnmgmt_Format = New Global.System.Data.DataColumn("mgmt_Format", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmgmt_Format)
            Me.columnMgmt_Formula = New Global.System.Data.DataColumn("Mgmt_Formula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgmt_Formula)
            ' Update_date, Date_Update and DateReserveStudy are three separate Date columns. Each
            ' one is read and written on its own.
            Me.columnUpdate_date = New Global.System.Data.DataColumn("Update_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdate_date)
            Me.columnAcctProcessed = New Global.System.Data.DataColumn("AcctProcessed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctProcessed)
            Me.columnDefaultGraceDays = New Global.System.Data.DataColumn("DefaultGraceDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultGraceDays)
            Me.columnDefaultLateFee = New Global.System.Data.DataColumn("DefaultLateFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultLateFee)
            Me.columnLateFeeThreshold = New Global.System.Data.DataColumn("LateFeeThreshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLateFeeThreshold)
            Me.columnTotal_Income = New Global.System.Data.DataColumn("Total_Income", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Income)
            Me.columnReport_Heading = New Global.System.Data.DataColumn("Report_Heading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_Heading)
            Me.columnReport_Footing = New Global.System.Data.DataColumn("Report_Footing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_Footing)
            Me.columnWatermark = New Global.System.Data.DataColumn("Watermark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWatermark)
            Me.columnBilling_Memo = New Global.System.Data.DataColumn("Billing_Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilling_Memo)
            Me.columnProp_Code = New Global.System.Data.DataColumn("Prop_Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProp_Code)
            Me.columnBank_Id = New Global.System.Data.DataColumn("Bank_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank_Id)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.columnDateReserveStudy = New Global.System.Data.DataColumn("DateReserveStudy", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateReserveStudy)
            Me.columnPercentDelinquent = New Global.System.Data.DataColumn("PercentDelinquent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentDelinquent)
            Me.columnPercentRentals = New Global.System.Data.DataColumn("PercentRentals", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentRentals)
            Me.columnPercentCommercial = New Global.System.Data.DataColumn("PercentCommercial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentCommercial)
            ' The True argument makes Constraint1 the primary key, so PrimaryKey becomes {ID} and
            ' Rows.Find(guid) looks up by ID. Constraint2 requires the pair (ID, Group_Id) to be
            ' unique but is not a primary key. Adding a row that breaks either constraint throws a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnID, Me.columnGroup_Id}, false))
            ' With AllowDBNull false, a row must have its ID set before Rows.Add. The column's
            ' default is DBNull, so adding a fresh row without an ID throws
            ' NoNullAllowedException.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' MaxLength is checked when a value is assigned. For example, State allows 2
            ' characters, so "CA" is accepted and a 3-character string throws ArgumentException.
            ' Columns with no MaxLength here are not length-checked.
            Me.columnProperty_Name.MaxLength = 50
            Me.columnAddress_1.MaxLength = 50
            Me.columnAddress_2.MaxLength = 50
            Me.columnCity.MaxLength = 30
            Me.columnState.MaxLength = 2
            Me.columnZip_Code.MaxLength = 12
            Me.columnSite_Manager.MaxLength = 90
            Me.columnManagers_Phone.MaxLength = 25
            ' Comments, Legal_Desc and Billing_Memo get a limit far larger than any other column,
            ' so in practice they hold long free text.
            Me.columnComments.MaxLength = 536870910
            Me.columnProperty_Desc.MaxLength = 50
            Me.columnRange.MaxLength = 50
            Me.columnTownship.MaxLength = 50
            Me.columnBookPage.MaxLength = 120
            Me.columnCounty.MaxLength = 120
            Me.columnDivision.MaxLength = 50
            Me.columnLot.MaxLength = 50
            Me.columnMunicipality.MaxLength = 120
            Me.columnBlock.MaxLength = 50
            Me.columnAPN.MaxLength = 12
            Me.columnLegal_Desc.MaxLength = 536870910
            Me.columnZoning.MaxLength = 50
            Me.columnLease_Agent.MaxLength = 90
            Me.columnLease_Phone.MaxLength = 25
            Me.columnMgmt_Name.MaxLength = 50
            Me.columnMgmt_Address.MaxLength = 50
            Me.columnMgmt_City.MaxLength = 50
            Me.columnMgmt_State.MaxLength = 2
            Me.columnMgmt_Zip.MaxLength = 10
            Me.columnMgmt_Phone.MaxLength = 25
            Me.columnMgmt_TIN.MaxLength = 12
            ' mgmt_Format is the only column given a DefaultValue here, so a new row starts with 0
            ' in it. Every other non-auto column starts as DBNull.
            Me.columnmgmt_Format.DefaultValue = CType(0,Integer)
            Me.columnMgmt_Formula.MaxLength = 255
            Me.columnAcctProcessed.MaxLength = 12
            Me.columnReport_Heading.MaxLength = 50
            Me.columnReport_Footing.MaxLength = 50
            Me.columnWatermark.MaxLength = 80
            Me.columnBilling_Memo.MaxLength = 536870910
            ' With AutoIncrement on and the default seed 0 and step 1, new rows get Prop_Code 0,
            ' 1, 2 and so on in the order they are created. These values are assigned in memory by
            ' the table itself.
            Me.columnProp_Code.AutoIncrement = true
            Me.columnBank_Id.MaxLength = 3
            Me.columnUpdated_by.MaxLength = 50
            ' These ExtendedProperties record the typed class and member names as table metadata.
            ' They are stored with the table and written into its XML schema. Nothing in this code
            ' reads them back.
            Me.ExtendedProperties.Add("Generator_RowClassName", "PropertyRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "PropertyRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "PropertyRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "PropertyDataTable")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableProperty")
            Me.ExtendedProperties.Add("Generator_UserTableName", "Property")
        End Sub
        
        ''' <summary>
        ''' NewRow calls the NewRowFromBuilder override below, so the cast to PropertyRow always
        ''' succeeds. The new row is detached and already holds its defaults (mgmt_Format 0 and the
        ''' next Prop_Code). It joins the table only when passed to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPropertyRow() As PropertyRow
            Return CType(Me.NewRow,PropertyRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for every row it creates, including rows made by NewRow
        ''' and rows loaded or merged into the table. That is why the casts to PropertyRow in the
        ''' event overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PropertyRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports PropertyRow as the table's row type to the base DataTable. It must agree with
        ''' the type NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PropertyRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so ordinary RowChanged handlers run before the typed event.
        ''' PropertyRowChangedEvent is the hidden backing delegate VB creates for the
        ''' PropertyRowChanged event. Checking it skips building the event arguments when nothing is
        ''' subscribed. e.Action passes on what happened to the row, such as Add, Change or Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PropertyRowChangedEvent) Is Nothing) Then
                RaiseEvent PropertyRowChanged(Me, New PropertyRowChangeEvent(CType(e.Row,PropertyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied. The base RowChanging handlers run first, then the
        ''' typed handlers. An exception from either one propagates out of the call that was
        ''' changing the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PropertyRowChangingEvent) Is Nothing) Then
                RaiseEvent PropertyRowChanging(Me, New PropertyRowChangeEvent(CType(e.Row,PropertyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After deletion the row's state is Deleted. A handler that reads its current values gets
        ''' DeletedRowInaccessibleException, so it must read DataRowVersion.Original instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PropertyRowDeletedEvent) Is Nothing) Then
                RaiseEvent PropertyRowDeleted(Me, New PropertyRowChangeEvent(CType(e.Row,PropertyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs while the row can still be read normally. Base RowDeleting handlers run before
        ''' PropertyRowDeleting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PropertyRowDeletingEvent) Is Nothing) Then
                RaiseEvent PropertyRowDeleting(Me, New PropertyRowChangeEvent(CType(e.Row,PropertyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table completely, rather than marking it Deleted as
        ''' row.Delete does. A data adapter therefore has no deleted row to send to the database for
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePropertyRow(ByVal row As PropertyRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table when it is serialized through XmlSerializer.
        ''' The returned complex type holds a sequence with any number of XML Schema elements
        ''' followed by one diffgram element. It also has two fixed attributes naming the DataSet
        ''' namespace and the table class. As a side effect, the DataSet's own schema is added to xs
        ''' unless an identical copy is already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A whole new DataSet is built only to read its Namespace and its serializable schema.
            Dim ds As _2008dataDataSet = New _2008dataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means the schema-namespace elements are
            ' optional and unbounded. Lax processing validates them only when a declaration is
            ' known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, means exactly one diffgram
            ' element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue means a document that sets this attribute must use exactly the DataSet's
            ' namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PropertyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is taken now, so its TargetNamespace can be used to look for
            ' existing entries in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas that share the DataSet's target namespace can be duplicates. With no
            ' such entry, control skips straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate schema is then
                    ' written into s2 and compared with it byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate, so bytes from a longer earlier
                        ' candidate cannot remain past the new data.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are a cheap first test. A candidate of any other length is
                        ' skipped without reading a byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte moves both streams forward one byte per test. For example,
                            ' with 5-byte streams that first differ at index 2, the loop stops
                            ' with s1.Position at 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When Position has reached Length, the candidate counts as the same
                            ' schema. The type is returned without adding a second copy to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace, or when no candidate matched.
            ' Either way the DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ReceiptsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each DataColumn field below is returned as is by its matching ...Column property, so
        ''' that property yields Nothing until the field is assigned.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnGroup_Id As Global.System.Data.DataColumn
        
        Private columnProperty_Id As Global.System.Data.DataColumn
        
        Private columnTenant_Id As Global.System.Data.DataColumn
        
        Private columnUnit_ID As Global.System.Data.DataColumn
        
        Private columnProperty_Name As Global.System.Data.DataColumn
        
        Private columnTenant_Name As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnCheck_Nbr As Global.System.Data.DataColumn
        
        Private columnPostStatus As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnPmtType As Global.System.Data.DataColumn
        
        Private columnEntry_Date As Global.System.Data.DataColumn
        
        Private columnPostDate As Global.System.Data.DataColumn
        
        Private columnCheck_Amt As Global.System.Data.DataColumn
        
        Private columnAcct_Last_Mo_Dep As Global.System.Data.DataColumn
        
        Private columnLast_Mo_Deposit As Global.System.Data.DataColumn
        
        Private columnAcct_Cleaning_Dep As Global.System.Data.DataColumn
        
        Private columnCleaning_Deposit As Global.System.Data.DataColumn
        
        Private columnAcct_Security_Dep As Global.System.Data.DataColumn
        
        Private columnSecurity_Deposit As Global.System.Data.DataColumn
        
        Private columnTax_Amt As Global.System.Data.DataColumn
        
        Private columnCAM_Items As Global.System.Data.DataColumn
        
        Private columnCAM_Amt As Global.System.Data.DataColumn
        
        Private columnOther_Amt As Global.System.Data.DataColumn
        
        Private columnOther_Account As Global.System.Data.DataColumn
        
        Private columnCash_Account As Global.System.Data.DataColumn
        
        Private columnDep_Cash_Account As Global.System.Data.DataColumn
        
        Private columnUnit_Nbr As Global.System.Data.DataColumn
        
        Private columnReconciled As Global.System.Data.DataColumn
        
        Private columnDepositNumber As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass so the table already has its name while columns are
        ''' built. BeginInit and EndInit bracket InitClass, so the setup is finished as one batch
        ''' when EndInit runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Receipts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table that belongs to a DataSet. A table whose DataSet
        ''' is Nothing would throw NullReferenceException on the first comparison. No columns are
        ''' created here and InitClass is not called, so the column fields stay Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise this table keeps inheriting the value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name. For example, "en-US" on the table and "fr-FR" on the
            ' DataSet differ, so the table's locale is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when deserializing. The base constructor rebuilds the table from info, and then
        ''' InitVars runs on the rebuilt table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column object rather than a value. It can be passed to row indexers, Find
        ''' lookups or expressions to name the ID column without a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Group_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Property_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tenant_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenant_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Property_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tenant_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenant_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PmtTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPmtType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Entry_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntry_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostDate
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the Check_Amt column object, so code can refer to it without repeating the
        ''' "Check_Amt" string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Last_Mo_DepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Last_Mo_Dep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Last_Mo_DepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Mo_Deposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Cleaning_DepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Cleaning_Dep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cleaning_DepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleaning_Deposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Security_DepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Security_Dep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Security_DepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurity_Deposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax_AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax_Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_ItemsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_Items
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Other_AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther_Amt
            End Get
        End Property
        
        ''' <summary>
        ''' Other_AccountColumn follows the same pattern as the other accessors: it returns
        ''' columnOther_Account unchanged and is Nothing until that field is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Other_AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther_Account
            End Get
        End Property
        
    End Class
    
End Class
