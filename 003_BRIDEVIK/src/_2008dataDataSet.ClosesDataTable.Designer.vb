Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InsuranceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnGroup_ID = New Global.System.Data.DataColumn("Group_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_ID)
            Me.columnProperty_ID = New Global.System.Data.DataColumn("Property_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_ID)
            Me.columnVendor_ID = New Global.System.Data.DataColumn("Vendor_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_ID)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnPolicy_Number = New Global.System.Data.DataColumn("Policy_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolicy_Number)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnContact = New Global.System.Data.DataColumn("Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnEmergency = New Global.System.Data.DataColumn("Emergency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergency)
            Me.columnAgent = New Global.System.Data.DataColumn("Agent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgent)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnExpiration = New Global.System.Data.DataColumn("Expiration", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiration)
            Me.columnAnnual_Cost = New Global.System.Data.DataColumn("Annual Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnual_Cost)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnTenant_ID = New Global.System.Data.DataColumn("Tenant_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_ID)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columnPolicy_Number.MaxLength = 50
            Me.columnCompany.MaxLength = 50
            Me.columnContact.MaxLength = 50
            Me.columnPhone.MaxLength = 50
            Me.columnAddress.MaxLength = 50
            Me.columnAddress1.MaxLength = 50
            Me.columnCity.MaxLength = 50
            Me.columnState.MaxLength = 50
            Me.columnZip.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnEmergency.MaxLength = 50
            Me.columnAgent.MaxLength = 50
            Me.columnNotes.MaxLength = 536870910
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInsuranceRow() As InsuranceRow
            Return CType(Me.NewRow,InsuranceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InsuranceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InsuranceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InsuranceRowChangedEvent) Is Nothing) Then
                RaiseEvent InsuranceRowChanged(Me, New InsuranceRowChangeEvent(CType(e.Row,InsuranceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InsuranceRowChangingEvent) Is Nothing) Then
                RaiseEvent InsuranceRowChanging(Me, New InsuranceRowChangeEvent(CType(e.Row,InsuranceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InsuranceRowDeletedEvent) Is Nothing) Then
                RaiseEvent InsuranceRowDeleted(Me, New InsuranceRowChangeEvent(CType(e.Row,InsuranceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InsuranceRowDeletingEvent) Is Nothing) Then
                RaiseEvent InsuranceRowDeleting(Me, New InsuranceRowChangeEvent(CType(e.Row,InsuranceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInsuranceRow(ByVal row As InsuranceRow)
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
            attribute2.FixedValue = "InsuranceDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClosesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRECID As Global.System.Data.DataColumn
        
        Private columnGroup_ID As Global.System.Data.DataColumn
        
        Private columnTenant_ID As Global.System.Data.DataColumn
        
        Private columnProperty_ID As Global.System.Data.DataColumn
        
        Private columnUnit_ID As Global.System.Data.DataColumn
        
        Private columnJanuaryClose As Global.System.Data.DataColumn
        
        Private columnFebruaryClose As Global.System.Data.DataColumn
        
        Private columnMarchClose As Global.System.Data.DataColumn
        
        Private columnAprilClose As Global.System.Data.DataColumn
        
        Private columnMayClose As Global.System.Data.DataColumn
        
        Private columnJuneClose As Global.System.Data.DataColumn
        
        Private columnJulyClose As Global.System.Data.DataColumn
        
        Private columnAugustClose As Global.System.Data.DataColumn
        
        Private columnSeptemberClose As Global.System.Data.DataColumn
        
        Private columnOctoberClose As Global.System.Data.DataColumn
        
        Private columnNovemberClose As Global.System.Data.DataColumn
        
        Private columnDecemberClose As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Closes"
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
        Public ReadOnly Property RECIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Group_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tenant_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenant_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Property_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JanuaryCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJanuaryClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FebruaryCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFebruaryClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarchCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarchClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AprilCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAprilClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MayCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMayClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JuneCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuneClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JulyCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJulyClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AugustCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAugustClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeptemberCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeptemberClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OctoberCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOctoberClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NovemberCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNovemberClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DecemberCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecemberClose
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClosesRow
            Get
                Return CType(Me.Rows(index),ClosesRow)
            End Get
        End Property
        
        Public Event ClosesRowChanging As ClosesRowChangeEventHandler
        
        Public Event ClosesRowChanged As ClosesRowChangeEventHandler
        
        Public Event ClosesRowDeleting As ClosesRowChangeEventHandler
        
        Public Event ClosesRowDeleted As ClosesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClosesRow(ByVal row As ClosesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClosesRow(ByVal Group_ID As System.Guid, ByVal parentTenantRowByTenant_Closes As TenantRow, ByVal Property_ID As System.Guid, ByVal Unit_ID As System.Guid, ByVal JanuaryClose As Boolean, ByVal FebruaryClose As Boolean, ByVal MarchClose As Boolean, ByVal AprilClose As Boolean, ByVal MayClose As Boolean, ByVal JuneClose As Boolean, ByVal JulyClose As Boolean, ByVal AugustClose As Boolean, ByVal SeptemberClose As Boolean, ByVal OctoberClose As Boolean, ByVal NovemberClose As Boolean, ByVal DecemberClose As Boolean, ByVal Date_Update As Date, ByVal Updated_by As String) As ClosesRow
            Dim rowClosesRow As ClosesRow = CType(Me.NewRow,ClosesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Group_ID, Nothing, Property_ID, Unit_ID, JanuaryClose, FebruaryClose, MarchClose, AprilClose, MayClose, JuneClose, JulyClose, AugustClose, SeptemberClose, OctoberClose, NovemberClose, DecemberClose, Date_Update, Updated_by}
            If (Not (parentTenantRowByTenant_Closes) Is Nothing) Then
                columnValuesArray(2) = parentTenantRowByTenant_Closes(0)
            End If
            rowClosesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClosesRow)
            Return rowClosesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRECID(ByVal RECID As Integer) As ClosesRow
            Return CType(Me.Rows.Find(New Object() {RECID}),ClosesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClosesDataTable = CType(MyBase.Clone,ClosesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClosesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRECID = MyBase.Columns("RECID")
            Me.columnGroup_ID = MyBase.Columns("Group_ID")
            Me.columnTenant_ID = MyBase.Columns("Tenant_ID")
            Me.columnProperty_ID = MyBase.Columns("Property_ID")
            Me.columnUnit_ID = MyBase.Columns("Unit_ID")
            Me.columnJanuaryClose = MyBase.Columns("JanuaryClose")
            Me.columnFebruaryClose = MyBase.Columns("FebruaryClose")
            Me.columnMarchClose = MyBase.Columns("MarchClose")
            Me.columnAprilClose = MyBase.Columns("AprilClose")
            Me.columnMayClose = MyBase.Columns("MayClose")
            Me.columnJuneClose = MyBase.Columns("JuneClose")
            Me.columnJulyClose = MyBase.Columns("JulyClose")
            Me.columnAugustClose = MyBase.Columns("AugustClose")
            Me.columnSeptemberClose = MyBase.Columns("SeptemberClose")
            Me.columnOctoberClose = MyBase.Columns("OctoberClose")
            Me.columnNovemberClose = MyBase.Columns("NovemberClose")
            Me.columnDecemberClose = MyBase.Columns("DecemberClose")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRECID = New Global.System.Data.DataColumn("RECID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECID)
            Me.columnGroup_ID = New Global.System.Data.DataColumn("Group_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_ID)
            Me.columnTenant_ID = New Global.System.Data.DataColumn("Tenant_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_ID)
            Me.columnProperty_ID = New Global.System.Data.DataColumn("Property_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_ID)
            Me.columnUnit_ID = New Global.System.Data.DataColumn("Unit_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_ID)
            Me.columnJanuaryClose = New Global.System.Data.DataColumn("JanuaryClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanuaryClose)
            Me.columnFebruaryClose = New Global.System.Data.DataColumn("FebruaryClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFebruaryClose)
            Me.columnMarchClose = New Global.System.Data.DataColumn("MarchClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarchClose)
            Me.columnAprilClose = New Global.System.Data.DataColumn("AprilClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAprilClose)
            Me.columnMayClose = New Global.System.Data.DataColumn("MayClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMayClose)
            Me.columnJuneClose = New Global.System.Data.DataColumn("JuneClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuneClose)
            Me.columnJulyClose = New Global.System.Data.DataColumn("JulyClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJulyClose)
            Me.columnAugustClose = New Global.System.Data.DataColumn("AugustClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAugustClose)
            Me.columnSeptemberClose = New Global.System.Data.DataColumn("SeptemberClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeptemberClose)
            Me.columnOctoberClose = New Global.System.Data.DataColumn("OctoberClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOctoberClose)
            Me.columnNovemberClose = New Global.System.Data.DataColumn("NovemberClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNovemberClose)
            Me.columnDecemberClose = New Global.System.Data.DataColumn("DecemberClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecemberClose)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnRECID}, true))
            Me.columnRECID.AutoIncrement = true
            Me.columnRECID.AllowDBNull = false
            Me.columnRECID.Unique = true
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClosesRow() As ClosesRow
            Return CType(Me.NewRow,ClosesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClosesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClosesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClosesRowChangedEvent) Is Nothing) Then
                RaiseEvent ClosesRowChanged(Me, New ClosesRowChangeEvent(CType(e.Row,ClosesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClosesRowChangingEvent) Is Nothing) Then
                RaiseEvent ClosesRowChanging(Me, New ClosesRowChangeEvent(CType(e.Row,ClosesRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
