Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class UserFieldsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Unit_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Vendor_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Tenant_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenant_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Owner_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwner_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property User_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_Title
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property User_FormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_Format
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property User_LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_Length
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FieldNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Group_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Property_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TenantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenant
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PropertyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OwnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwner
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Date_UpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Update
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Updated_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdated_by
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As UserFieldsRow
            Get
                Return CType(Me.Rows(index),UserFieldsRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddUserFieldsRow(ByVal row As UserFieldsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddUserFieldsRow( _
                    ByVal Unit_ID As Global.System.Guid,  _
                    ByVal parentVendorRowByVendorUserFields As VendorRow,  _
                    ByVal parentTenantRowByTenantUserFields As TenantRow,  _
                    ByVal parentOwnerRowByOwnerUserFields As OwnerRow,  _
                    ByVal User_Title As String,  _
                    ByVal User_Format As String,  _
                    ByVal Description As String,  _
                    ByVal User_Length As Integer,  _
                    ByVal Value As String,  _
                    ByVal FieldNum As Integer,  _
                    ByVal Group_ID As Global.System.Guid,  _
                    ByVal Property_ID As Global.System.Guid,  _
                    ByVal Tenant As Boolean,  _
                    ByVal _Property As Boolean,  _
                    ByVal Owner As Boolean,  _
                    ByVal Unit As Boolean,  _
                    ByVal Vendor As Boolean,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String) As UserFieldsRow
            Dim rowUserFieldsRow As UserFieldsRow = CType(Me.NewRow,UserFieldsRow)
            Dim columnValuesArray() As Object = New Object() {Unit_ID, Nothing, Nothing, Nothing, User_Title, User_Format, Description, User_Length, Value, Nothing, FieldNum, Group_ID, Property_ID, Tenant, _Property, Owner, Unit, Vendor, Date_Update, Updated_by}
            If (Not (parentVendorRowByVendorUserFields) Is Nothing) Then
                columnValuesArray(1) = parentVendorRowByVendorUserFields(0)
            End If
            If (Not (parentTenantRowByTenantUserFields) Is Nothing) Then
                columnValuesArray(2) = parentTenantRowByTenantUserFields(0)
            End If
            If (Not (parentOwnerRowByOwnerUserFields) Is Nothing) Then
                columnValuesArray(3) = parentOwnerRowByOwnerUserFields(0)
            End If
            rowUserFieldsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUserFieldsRow)
            Return rowUserFieldsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As Integer) As UserFieldsRow
            Return CType(Me.Rows.Find(New Object() {ID}),UserFieldsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserFieldsDataTable = CType(MyBase.Clone,UserFieldsDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserFieldsDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnUnit_ID = MyBase.Columns("Unit_ID")
            Me.columnVendor_ID = MyBase.Columns("Vendor_ID")
            Me.columnTenant_ID = MyBase.Columns("Tenant_ID")
            Me.columnOwner_ID = MyBase.Columns("Owner_ID")
            Me.columnUser_Title = MyBase.Columns("User_Title")
            Me.columnUser_Format = MyBase.Columns("User_Format")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUser_Length = MyBase.Columns("User_Length")
            Me.columnValue = MyBase.Columns("Value")
            Me.columnID = MyBase.Columns("ID")
            Me.columnFieldNum = MyBase.Columns("FieldNum")
            Me.columnGroup_ID = MyBase.Columns("Group_ID")
            Me.columnProperty_ID = MyBase.Columns("Property_ID")
            Me.columnTenant = MyBase.Columns("Tenant")
            Me.columnProperty = MyBase.Columns("Property")
            Me.columnOwner = MyBase.Columns("Owner")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnVendor = MyBase.Columns("Vendor")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnUnit_ID = New Global.System.Data.DataColumn("Unit_ID", GetType(Global.System.Guid),  _
                        Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_ID)
            Me.columnVendor_ID = New Global.System.Data.DataColumn("Vendor_ID", GetType(Global.System.Guid), Nothing,  _
                        Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_ID)
            Me.columnTenant_ID = New Global.System.Data.DataColumn("Tenant_ID", GetType(Global.System.Guid), Nothing,  _
                        Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_ID)
            Me.columnOwner_ID = New Global.System.Data.DataColumn("Owner_ID", GetType(Global.System.Guid), Nothing,  _
                        Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwner_ID)
            Me.columnUser_Title = New Global.System.Data.DataColumn("User_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Title)
            Me.columnUser_Format = New Global.System.Data.DataColumn("User_Format", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Format)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnUser_Length = New Global.System.Data.DataColumn("User_Length", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Length)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFieldNum = New Global.System.Data.DataColumn("FieldNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldNum)
            Me.columnGroup_ID = New Global.System.Data.DataColumn("Group_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_ID)
            Me.columnProperty_ID = New Global.System.Data.DataColumn("Property_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_ID)
            Me.columnTenant = New Global.System.Data.DataColumn("Tenant", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant)
            Me.columnProperty = New Global.System.Data.DataColumn("Property", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.columnProperty.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "PropertyColumn")
            Me.columnProperty.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnProperty")
            Me.columnProperty.ExtendedProperties.Add("Generator_UserColumnName", "Property")
            MyBase.Columns.Add(Me.columnProperty)
            Me.columnOwner = New Global.System.Data.DataColumn("Owner", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwner)
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnVendor = New Global.System.Data.DataColumn("Vendor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnUser_Title.MaxLength = 50
            Me.columnUser_Format.MaxLength = 25
            Me.columnDescription.MaxLength = 120
            Me.columnValue.MaxLength = 255
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnUpdated_by.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewUserFieldsRow() As UserFieldsRow
            Return CType(Me.NewRow,UserFieldsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserFieldsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserFieldsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent UserFieldsRowChanged(Me, New UserFieldsRowChangeEvent(CType(e.Row,UserFieldsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent UserFieldsRowChanging(Me, New UserFieldsRowChangeEvent(CType(e.Row,UserFieldsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent UserFieldsRowDeleted(Me, New UserFieldsRowChangeEvent(CType(e.Row,UserFieldsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent UserFieldsRowDeleting(Me, New UserFieldsRowChangeEvent(CType(e.Row,UserFieldsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveUserFieldsRow(ByVal row As UserFieldsRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "UserFieldsDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnID As Global.System.Data.DataColumn

        Private columnUser_Password As Global.System.Data.DataColumn

        Private columnUserName As Global.System.Data.DataColumn

        Private columnChangePassword As Global.System.Data.DataColumn

        Private columnLevel As Global.System.Data.DataColumn

        Private columnActive As Global.System.Data.DataColumn

        Private columnDate_Update As Global.System.Data.DataColumn

        Private columnUpdated_by As Global.System.Data.DataColumn

        Private columnAccess_Checkbook As Global.System.Data.DataColumn

        Private columnAccess_Property As Global.System.Data.DataColumn

        Private columnAccess_Unit As Global.System.Data.DataColumn

        Private columnAccess_Owner As Global.System.Data.DataColumn

        Private columnAccess_Tenant As Global.System.Data.DataColumn

        Private columnAccess_Vendor As Global.System.Data.DataColumn

        Private columnAccess_Reports As Global.System.Data.DataColumn

        Private columnAccess_Accounting As Global.System.Data.DataColumn

        Private columnAccess_Options As Global.System.Data.DataColumn

        Private columnAccess_Import As Global.System.Data.DataColumn

        Private columnAccess_Posting As Global.System.Data.DataColumn

        Private columnAccess_Ticklers As Global.System.Data.DataColumn

        Private columnAccess_Receivables As Global.System.Data.DataColumn

        Private columnAccess_Payables As Global.System.Data.DataColumn

        Private columnAccess_WorkOrders As Global.System.Data.DataColumn

        Private columnAccess_Tools As Global.System.Data.DataColumn

        Private columnEdit_Checkbook As Global.System.Data.DataColumn

        Private columnEdit_Accounting As Global.System.Data.DataColumn

        Private columnEdit_Payables As Global.System.Data.DataColumn

        Private columnEdit_Receivables As Global.System.Data.DataColumn

        Private columnEdit_WorkOrders As Global.System.Data.DataColumn

        Private columnEdit_Property As Global.System.Data.DataColumn

        Private columnEdit_Unit As Global.System.Data.DataColumn

        Private columnEdit_Owner As Global.System.Data.DataColumn

        Private columnEdit_Tenant As Global.System.Data.DataColumn

        Private columnEdit_Vendor As Global.System.Data.DataColumn

        Private columnEdit_Reports As Global.System.Data.DataColumn

        Private columnEdit_Options As Global.System.Data.DataColumn

        Private columnEdit_Posting As Global.System.Data.DataColumn

        Private columnEdit_Ticklers As Global.System.Data.DataColumn

        Private columnEdit_Tools As Global.System.Data.DataColumn

        Private columnrpt_Accounting As Global.System.Data.DataColumn

        Private columnrpt_Custom As Global.System.Data.DataColumn

        Private columnrpt_AdHoc As Global.System.Data.DataColumn

        Private columnrpt_Financial As Global.System.Data.DataColumn

        Private columnrpt_Payables As Global.System.Data.DataColumn

        Private columnrpt_Properties As Global.System.Data.DataColumn

        Private columnrpt_Receivables As Global.System.Data.DataColumn

        Private columnrpt_Ticklers As Global.System.Data.DataColumn

        Private columnrpt_Tenants As Global.System.Data.DataColumn

        Private columnrpt_Vendors As Global.System.Data.DataColumn

        Private columnrpt_WorkOrders As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "Users"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property User_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_Password
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ChangePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangePassword
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Date_UpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Update
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Updated_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdated_by
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Access_CheckbookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Checkbook
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Access_PropertyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Property
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Access_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Unit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Access_OwnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Owner
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Access_TenantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Tenant
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Access_VendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Vendor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Access_ReportsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Reports
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Access_AccountingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Accounting
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Access_OptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Options
            End Get
        End Property

    End Class

End Class
