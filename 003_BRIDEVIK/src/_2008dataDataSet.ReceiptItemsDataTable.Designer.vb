Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TenantAlternatesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTenantAlternatesRow(ByVal ID As System.Guid, ByVal parentTenantRowByFK_Tenant_TenantAlternates As TenantRow, ByVal Group_Id As System.Guid, ByVal Property_Id As System.Guid, ByVal Unit_Id As System.Guid, ByVal Title As String, ByVal Name As String, ByVal Address As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal Zip_Code As String, ByVal Phone_Nbr As String, ByVal Cell_Nbr As String, ByVal Fax_Nbr As String, ByVal Email As String, ByVal Relationship As String, ByVal EndDate As Date, ByVal StartDate As Date, ByVal Employment As Boolean, ByVal Alternate As Boolean, ByVal Date_Update As Date, ByVal Updated_by As String, ByVal Make1 As String, ByVal Model1 As String, ByVal Year1 As String, ByVal Plate1 As String, ByVal Color1 As String, ByVal Notes1 As String, ByVal Notes2 As String, ByVal Color2 As String, ByVal Plate2 As String, ByVal Year2 As String, ByVal Model2 As String, ByVal Make2 As String) As TenantAlternatesRow
            Dim rowTenantAlternatesRow As TenantAlternatesRow = CType(Me.NewRow,TenantAlternatesRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Group_Id, Property_Id, Unit_Id, Title, Name, Address, Address2, City, State, Zip_Code, Phone_Nbr, Cell_Nbr, Fax_Nbr, Email, Relationship, EndDate, StartDate, Employment, Alternate, Date_Update, Updated_by, Make1, Model1, Year1, Plate1, Color1, Notes1, Notes2, Color2, Plate2, Year2, Model2, Make2}
            If (Not (parentTenantRowByFK_Tenant_TenantAlternates) Is Nothing) Then
                columnValuesArray(1) = parentTenantRowByFK_Tenant_TenantAlternates(0)
            End If
            rowTenantAlternatesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTenantAlternatesRow)
            Return rowTenantAlternatesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As TenantAlternatesRow
            Return CType(Me.Rows.Find(New Object() {ID}),TenantAlternatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TenantAlternatesDataTable = CType(MyBase.Clone,TenantAlternatesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TenantAlternatesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTenant_ID = MyBase.Columns("Tenant_ID")
            Me.columnGroup_Id = MyBase.Columns("Group_Id")
            Me.columnProperty_Id = MyBase.Columns("Property_Id")
            Me.columnUnit_Id = MyBase.Columns("Unit_Id")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZip_Code = MyBase.Columns("Zip_Code")
            Me.columnPhone_Nbr = MyBase.Columns("Phone_Nbr")
            Me.columnCell_Nbr = MyBase.Columns("Cell_Nbr")
            Me.columnFax_Nbr = MyBase.Columns("Fax_Nbr")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnRelationship = MyBase.Columns("Relationship")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEmployment = MyBase.Columns("Employment")
            Me.columnAlternate = MyBase.Columns("Alternate")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
            Me.columnMake1 = MyBase.Columns("Make1")
            Me.columnModel1 = MyBase.Columns("Model1")
            Me.columnYear1 = MyBase.Columns("Year1")
            Me.columnPlate1 = MyBase.Columns("Plate1")
            Me.columnColor1 = MyBase.Columns("Color1")
            Me.columnNotes1 = MyBase.Columns("Notes1")
            Me.columnNotes2 = MyBase.Columns("Notes2")
            Me.columnColor2 = MyBase.Columns("Color2")
            Me.columnPlate2 = MyBase.Columns("Plate2")
            Me.columnYear2 = MyBase.Columns("Year2")
            Me.columnModel2 = MyBase.Columns("Model2")
            Me.columnMake2 = MyBase.Columns("Make2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTenant_ID = New Global.System.Data.DataColumn("Tenant_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_ID)
            Me.columnGroup_Id = New Global.System.Data.DataColumn("Group_Id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_Id)
            Me.columnProperty_Id = New Global.System.Data.DataColumn("Property_Id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_Id)
            Me.columnUnit_Id = New Global.System.Data.DataColumn("Unit_Id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_Id)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZip_Code = New Global.System.Data.DataColumn("Zip_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip_Code)
            Me.columnPhone_Nbr = New Global.System.Data.DataColumn("Phone_Nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone_Nbr)
            Me.columnCell_Nbr = New Global.System.Data.DataColumn("Cell_Nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell_Nbr)
            Me.columnFax_Nbr = New Global.System.Data.DataColumn("Fax_Nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_Nbr)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnRelationship = New Global.System.Data.DataColumn("Relationship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelationship)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEmployment = New Global.System.Data.DataColumn("Employment", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployment)
            Me.columnAlternate = New Global.System.Data.DataColumn("Alternate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternate)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.columnMake1 = New Global.System.Data.DataColumn("Make1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMake1)
            Me.columnModel1 = New Global.System.Data.DataColumn("Model1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModel1)
            Me.columnYear1 = New Global.System.Data.DataColumn("Year1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear1)
            Me.columnPlate1 = New Global.System.Data.DataColumn("Plate1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlate1)
            Me.columnColor1 = New Global.System.Data.DataColumn("Color1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor1)
            Me.columnNotes1 = New Global.System.Data.DataColumn("Notes1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes1)
            Me.columnNotes2 = New Global.System.Data.DataColumn("Notes2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes2)
            Me.columnColor2 = New Global.System.Data.DataColumn("Color2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor2)
            Me.columnPlate2 = New Global.System.Data.DataColumn("Plate2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlate2)
            Me.columnYear2 = New Global.System.Data.DataColumn("Year2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear2)
            Me.columnModel2 = New Global.System.Data.DataColumn("Model2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModel2)
            Me.columnMake2 = New Global.System.Data.DataColumn("Make2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMake2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnTitle.MaxLength = 120
            Me.columnName.MaxLength = 120
            Me.columnAddress.MaxLength = 120
            Me.columnAddress2.MaxLength = 120
            Me.columnCity.MaxLength = 120
            Me.columnState.MaxLength = 2
            Me.columnZip_Code.MaxLength = 12
            Me.columnPhone_Nbr.MaxLength = 25
            Me.columnCell_Nbr.MaxLength = 25
            Me.columnFax_Nbr.MaxLength = 25
            Me.columnEmail.MaxLength = 120
            Me.columnRelationship.MaxLength = 60
            Me.columnUpdated_by.MaxLength = 50
            Me.columnMake1.MaxLength = 50
            Me.columnModel1.MaxLength = 50
            Me.columnYear1.MaxLength = 50
            Me.columnPlate1.MaxLength = 50
            Me.columnColor1.MaxLength = 50
            Me.columnNotes1.MaxLength = 120
            Me.columnNotes2.MaxLength = 120
            Me.columnColor2.MaxLength = 50
            Me.columnPlate2.MaxLength = 50
            Me.columnYear2.MaxLength = 50
            Me.columnModel2.MaxLength = 50
            Me.columnMake2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTenantAlternatesRow() As TenantAlternatesRow
            Return CType(Me.NewRow,TenantAlternatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TenantAlternatesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TenantAlternatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TenantAlternatesRowChanged(Me, New TenantAlternatesRowChangeEvent(CType(e.Row,TenantAlternatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TenantAlternatesRowChanging(Me, New TenantAlternatesRowChangeEvent(CType(e.Row,TenantAlternatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TenantAlternatesRowDeleted(Me, New TenantAlternatesRowChangeEvent(CType(e.Row,TenantAlternatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TenantAlternatesRowDeleting(Me, New TenantAlternatesRowChangeEvent(CType(e.Row,TenantAlternatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTenantAlternatesRow(ByVal row As TenantAlternatesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _2008dataDataSet = New _2008dataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TenantAlternatesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class ReceiptItemsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnReceipt_ID As Global.System.Data.DataColumn
        
        Private columnCAM_ID As Global.System.Data.DataColumn
        
        Private columnCAM_Account As Global.System.Data.DataColumn
        
        Private columnCAM_Description As Global.System.Data.DataColumn
        
        Private columnCAM_Amount As Global.System.Data.DataColumn
        
        Private columnCheck_Nbr As Global.System.Data.DataColumn
        
        Private columnCAM As Global.System.Data.DataColumn
        
        Private columnLate As Global.System.Data.DataColumn
        
        Private columnRent As Global.System.Data.DataColumn
        
        Private columnOnetime As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ReceiptItems"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Receipt_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceipt_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_Amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date_UpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Update
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Updated_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdated_by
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReceiptItemsRow
            Get
                Return CType(Me.Rows(index),ReceiptItemsRow)
            End Get
        End Property
        
        Public Event ReceiptItemsRowChanging As ReceiptItemsRowChangeEventHandler
        
        Public Event ReceiptItemsRowChanged As ReceiptItemsRowChangeEventHandler
        
        Public Event ReceiptItemsRowDeleting As ReceiptItemsRowChangeEventHandler
        
        Public Event ReceiptItemsRowDeleted As ReceiptItemsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReceiptItemsRow(ByVal row As ReceiptItemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReceiptItemsRow(ByVal parentReceiptsRowByReceipts_ReceiptItems As ReceiptsRow, ByVal CAM_ID As System.Guid, ByVal CAM_Account As String, ByVal CAM_Description As String, ByVal CAM_Amount As Decimal, ByVal Check_Nbr As String, ByVal CAM As Boolean, ByVal Late As Boolean, ByVal Rent As Boolean, ByVal Onetime As Boolean, ByVal Type As Integer, ByVal Date_Update As Date, ByVal Updated_by As String) As ReceiptItemsRow
            Dim rowReceiptItemsRow As ReceiptItemsRow = CType(Me.NewRow,ReceiptItemsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, CAM_ID, CAM_Account, CAM_Description, CAM_Amount, Check_Nbr, CAM, Late, Rent, Onetime, Type, Date_Update, Updated_by}
            If (Not (parentReceiptsRowByReceipts_ReceiptItems) Is Nothing) Then
                columnValuesArray(1) = parentReceiptsRowByReceipts_ReceiptItems(0)
            End If
            rowReceiptItemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReceiptItemsRow)
            Return rowReceiptItemsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As ReceiptItemsRow
            Return CType(Me.Rows.Find(New Object() {ID}),ReceiptItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReceiptItemsDataTable = CType(MyBase.Clone,ReceiptItemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReceiptItemsDataTable()
        End Function
        
    End Class
    
End Class
