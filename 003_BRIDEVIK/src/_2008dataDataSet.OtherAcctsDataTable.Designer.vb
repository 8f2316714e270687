Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ONjournalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ONjournalRowChangingEvent) Is Nothing) Then
                RaiseEvent ONjournalRowChanging(Me, New ONjournalRowChangeEvent(CType(e.Row,ONjournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ONjournalRowDeletedEvent) Is Nothing) Then
                RaiseEvent ONjournalRowDeleted(Me, New ONjournalRowChangeEvent(CType(e.Row,ONjournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ONjournalRowDeletingEvent) Is Nothing) Then
                RaiseEvent ONjournalRowDeleting(Me, New ONjournalRowChangeEvent(CType(e.Row,ONjournalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveONjournalRow(ByVal row As ONjournalRow)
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
            attribute2.FixedValue = "ONjournalDataTable"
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
    Partial Public Class OtherAcctsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnGroup_Id As Global.System.Data.DataColumn
        
        Private columnProperty_Id As Global.System.Data.DataColumn
        
        Private columnUnit_ID As Global.System.Data.DataColumn
        
        Private columnTenant_ID As Global.System.Data.DataColumn
        
        Private columnMasterID As Global.System.Data.DataColumn
        
        Private columnCAM_TITLE As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnFormula As Global.System.Data.DataColumn
        
        Private columnCAM_FORMAT As Global.System.Data.DataColumn
        
        Private columnTenantName As Global.System.Data.DataColumn
        
        Private columnOneTime_Charge As Global.System.Data.DataColumn
        
        Private columnCAM_DUE As Global.System.Data.DataColumn
        
        Private columnCAM_Charge As Global.System.Data.DataColumn
        
        Private columnCAM_PastDue As Global.System.Data.DataColumn
        
        Private columnAccount As Global.System.Data.DataColumn
        
        Private columnAmountRCVD As Global.System.Data.DataColumn
        
        Private columnCAM As Global.System.Data.DataColumn
        
        Private columnManagement As Global.System.Data.DataColumn
        
        Private columnStatements As Global.System.Data.DataColumn
        
        Private columnBalance As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        Private columnPrepaidAccount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OtherAccts"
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
        Public ReadOnly Property Unit_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tenant_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenant_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_TITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_FORMATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_FORMAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TenantNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OneTime_ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOneTime_Charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_DUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_DUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_Charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_PastDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_PastDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountRCVDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountRCVD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ManagementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManagement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatementsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatements
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrepaidAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrepaidAccount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OtherAcctsRow
            Get
                Return CType(Me.Rows(index),OtherAcctsRow)
            End Get
        End Property
        
        Public Event OtherAcctsRowChanging As OtherAcctsRowChangeEventHandler
        
        Public Event OtherAcctsRowChanged As OtherAcctsRowChangeEventHandler
        
        Public Event OtherAcctsRowDeleting As OtherAcctsRowChangeEventHandler
        
        Public Event OtherAcctsRowDeleted As OtherAcctsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOtherAcctsRow(ByVal row As OtherAcctsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOtherAcctsRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Group_Id As System.Guid,  _
                    ByVal Property_Id As System.Guid,  _
                    ByVal Unit_ID As System.Guid,  _
                    ByVal parentTenantRowByTenant_OtherAccts As TenantRow,  _
                    ByVal MasterID As Integer,  _
                    ByVal CAM_TITLE As String,  _
                    ByVal Description As String,  _
                    ByVal Formula As String,  _
                    ByVal CAM_FORMAT As String,  _
                    ByVal TenantName As String,  _
                    ByVal OneTime_Charge As Decimal,  _
                    ByVal CAM_DUE As Decimal,  _
                    ByVal CAM_Charge As Decimal,  _
                    ByVal CAM_PastDue As Decimal,  _
                    ByVal Account As String,  _
                    ByVal AmountRCVD As Decimal,  _
                    ByVal CAM As Boolean,  _
                    ByVal Management As Boolean,  _
                    ByVal Statements As Boolean,  _
                    ByVal Balance As Boolean,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String,  _
                    ByVal PrepaidAccount As String) As OtherAcctsRow
            Dim rowOtherAcctsRow As OtherAcctsRow = CType(Me.NewRow,OtherAcctsRow)
            Dim columnValuesArray() As Object = New Object() {ID, Group_Id, Property_Id, Unit_ID, Nothing, MasterID, CAM_TITLE, Description, Formula, CAM_FORMAT, TenantName, OneTime_Charge, CAM_DUE, CAM_Charge, CAM_PastDue, Account, AmountRCVD, CAM, Management, Statements, Balance, Date_Update, Updated_by, PrepaidAccount}
            If (Not (parentTenantRowByTenant_OtherAccts) Is Nothing) Then
                columnValuesArray(4) = parentTenantRowByTenant_OtherAccts(0)
            End If
            rowOtherAcctsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOtherAcctsRow)
            Return rowOtherAcctsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As OtherAcctsRow
            Return CType(Me.Rows.Find(New Object() {ID}),OtherAcctsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OtherAcctsDataTable = CType(MyBase.Clone,OtherAcctsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OtherAcctsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnGroup_Id = MyBase.Columns("Group_Id")
            Me.columnProperty_Id = MyBase.Columns("Property_Id")
            Me.columnUnit_ID = MyBase.Columns("Unit_ID")
            Me.columnTenant_ID = MyBase.Columns("Tenant_ID")
            Me.columnMasterID = MyBase.Columns("MasterID")
            Me.columnCAM_TITLE = MyBase.Columns("CAM_TITLE")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnFormula = MyBase.Columns("Formula")
            Me.columnCAM_FORMAT = MyBase.Columns("CAM_FORMAT")
            Me.columnTenantName = MyBase.Columns("TenantName")
            Me.columnOneTime_Charge = MyBase.Columns("OneTime_Charge")
            Me.columnCAM_DUE = MyBase.Columns("CAM_DUE")
            Me.columnCAM_Charge = MyBase.Columns("CAM_Charge")
            Me.columnCAM_PastDue = MyBase.Columns("CAM_PastDue")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnAmountRCVD = MyBase.Columns("AmountRCVD")
            Me.columnCAM = MyBase.Columns("CAM")
            Me.columnManagement = MyBase.Columns("Management")
            Me.columnStatements = MyBase.Columns("Statements")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
            Me.columnPrepaidAccount = MyBase.Columns("PrepaidAccount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnGroup_Id = New Global.System.Data.DataColumn("Group_Id", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_Id)
            Me.columnProperty_Id = New Global.System.Data.DataColumn("Property_Id", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_Id)
            Me.columnUnit_ID = New Global.System.Data.DataColumn("Unit_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_ID)
            Me.columnTenant_ID = New Global.System.Data.DataColumn("Tenant_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_ID)
            Me.columnMasterID = New Global.System.Data.DataColumn("MasterID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterID)
            Me.columnCAM_TITLE = New Global.System.Data.DataColumn("CAM_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM_TITLE)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnFormula = New Global.System.Data.DataColumn("Formula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormula)
            Me.columnCAM_FORMAT = New Global.System.Data.DataColumn("CAM_FORMAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM_FORMAT)
            Me.columnTenantName = New Global.System.Data.DataColumn("TenantName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenantName)
            Me.columnOneTime_Charge = New Global.System.Data.DataColumn("OneTime_Charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneTime_Charge)
            Me.columnCAM_DUE = New Global.System.Data.DataColumn("CAM_DUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM_DUE)
            Me.columnCAM_Charge = New Global.System.Data.DataColumn("CAM_Charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM_Charge)
            Me.columnCAM_PastDue = New Global.System.Data.DataColumn("CAM_PastDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM_PastDue)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnAmountRCVD = New Global.System.Data.DataColumn("AmountRCVD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountRCVD)
            Me.columnCAM = New Global.System.Data.DataColumn("CAM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM)
            Me.columnManagement = New Global.System.Data.DataColumn("Management", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManagement)
            Me.columnStatements = New Global.System.Data.DataColumn("Statements", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatements)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.columnPrepaidAccount = New Global.System.Data.DataColumn("PrepaidAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaidAccount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCAM_TITLE.MaxLength = 50
            Me.columnDescription.MaxLength = 120
            Me.columnFormula.MaxLength = 255
            Me.columnCAM_FORMAT.MaxLength = 25
            Me.columnTenantName.MaxLength = 120
            Me.columnAccount.MaxLength = 20
            Me.columnUpdated_by.MaxLength = 50
            Me.columnPrepaidAccount.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOtherAcctsRow() As OtherAcctsRow
            Return CType(Me.NewRow,OtherAcctsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OtherAcctsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OtherAcctsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OtherAcctsRowChangedEvent) Is Nothing) Then
                RaiseEvent OtherAcctsRowChanged(Me, New OtherAcctsRowChangeEvent(CType(e.Row,OtherAcctsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OtherAcctsRowChangingEvent) Is Nothing) Then
                RaiseEvent OtherAcctsRowChanging(Me, New OtherAcctsRowChangeEvent(CType(e.Row,OtherAcctsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OtherAcctsRowDeletedEvent) Is Nothing) Then
                RaiseEvent OtherAcctsRowDeleted(Me, New OtherAcctsRowChangeEvent(CType(e.Row,OtherAcctsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OtherAcctsRowDeletingEvent) Is Nothing) Then
                RaiseEvent OtherAcctsRowDeleting(Me, New OtherAcctsRowChangeEvent(CType(e.Row,OtherAcctsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOtherAcctsRow(ByVal row As OtherAcctsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
