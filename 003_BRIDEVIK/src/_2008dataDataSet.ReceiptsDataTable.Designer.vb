Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReceiptsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cash_AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCash_Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dep_Cash_AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDep_Cash_Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReconciledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReconciled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepositNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepositNumber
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReceiptsRow
            Get
                Return CType(Me.Rows(index),ReceiptsRow)
            End Get
        End Property
        
        Public Event ReceiptsRowChanging As ReceiptsRowChangeEventHandler
        
        Public Event ReceiptsRowChanged As ReceiptsRowChangeEventHandler
        
        Public Event ReceiptsRowDeleting As ReceiptsRowChangeEventHandler
        
        Public Event ReceiptsRowDeleted As ReceiptsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReceiptsRow(ByVal row As ReceiptsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReceiptsRow( _
                    ByVal ID As System.Guid,  _
                    ByVal parentCheckBookRowByFK_Checkbook_Receipts As CheckBookRow,  _
                    ByVal Property_Id As System.Guid,  _
                    ByVal Tenant_Id As System.Guid,  _
                    ByVal Unit_ID As System.Guid,  _
                    ByVal Property_Name As String,  _
                    ByVal Tenant_Name As String,  _
                    ByVal Description As String,  _
                    ByVal Check_Nbr As String,  _
                    ByVal PostStatus As Integer,  _
                    ByVal Type As Integer,  _
                    ByVal PmtType As Integer,  _
                    ByVal Entry_Date As Date,  _
                    ByVal PostDate As Date,  _
                    ByVal Check_Amt As Decimal,  _
                    ByVal Acct_Last_Mo_Dep As String,  _
                    ByVal Last_Mo_Deposit As Decimal,  _
                    ByVal Acct_Cleaning_Dep As String,  _
                    ByVal Cleaning_Deposit As Decimal,  _
                    ByVal Acct_Security_Dep As String,  _
                    ByVal Security_Deposit As Decimal,  _
                    ByVal Tax_Amt As Decimal,  _
                    ByVal CAM_Items As Integer,  _
                    ByVal CAM_Amt As Decimal,  _
                    ByVal Other_Amt As Decimal,  _
                    ByVal Other_Account As String,  _
                    ByVal Cash_Account As String,  _
                    ByVal Dep_Cash_Account As String,  _
                    ByVal Unit_Nbr As String,  _
                    ByVal Reconciled As Boolean,  _
                    ByVal DepositNumber As Integer,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String) As ReceiptsRow
            Dim rowReceiptsRow As ReceiptsRow = CType(Me.NewRow,ReceiptsRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Property_Id, Tenant_Id, Unit_ID, Property_Name, Tenant_Name, Description, Check_Nbr, PostStatus, Type, PmtType, Entry_Date, PostDate, Check_Amt, Acct_Last_Mo_Dep, Last_Mo_Deposit, Acct_Cleaning_Dep, Cleaning_Deposit, Acct_Security_Dep, Security_Deposit, Tax_Amt, CAM_Items, CAM_Amt, Other_Amt, Other_Account, Cash_Account, Dep_Cash_Account, Unit_Nbr, Reconciled, DepositNumber, Date_Update, Updated_by}
            If (Not (parentCheckBookRowByFK_Checkbook_Receipts) Is Nothing) Then
                columnValuesArray(1) = parentCheckBookRowByFK_Checkbook_Receipts(0)
            End If
            rowReceiptsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReceiptsRow)
            Return rowReceiptsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As ReceiptsRow
            Return CType(Me.Rows.Find(New Object() {ID}),ReceiptsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReceiptsDataTable = CType(MyBase.Clone,ReceiptsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReceiptsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnGroup_Id = MyBase.Columns("Group_Id")
            Me.columnProperty_Id = MyBase.Columns("Property_Id")
            Me.columnTenant_Id = MyBase.Columns("Tenant_Id")
            Me.columnUnit_ID = MyBase.Columns("Unit_ID")
            Me.columnProperty_Name = MyBase.Columns("Property_Name")
            Me.columnTenant_Name = MyBase.Columns("Tenant_Name")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCheck_Nbr = MyBase.Columns("Check_Nbr")
            Me.columnPostStatus = MyBase.Columns("PostStatus")
            Me.columnType = MyBase.Columns("Type")
            Me.columnPmtType = MyBase.Columns("PmtType")
            Me.columnEntry_Date = MyBase.Columns("Entry_Date")
            Me.columnPostDate = MyBase.Columns("PostDate")
            Me.columnCheck_Amt = MyBase.Columns("Check_Amt")
            Me.columnAcct_Last_Mo_Dep = MyBase.Columns("Acct_Last_Mo_Dep")
            Me.columnLast_Mo_Deposit = MyBase.Columns("Last_Mo_Deposit")
            Me.columnAcct_Cleaning_Dep = MyBase.Columns("Acct_Cleaning_Dep")
            Me.columnCleaning_Deposit = MyBase.Columns("Cleaning_Deposit")
            Me.columnAcct_Security_Dep = MyBase.Columns("Acct_Security_Dep")
            Me.columnSecurity_Deposit = MyBase.Columns("Security_Deposit")
            Me.columnTax_Amt = MyBase.Columns("Tax_Amt")
            Me.columnCAM_Items = MyBase.Columns("CAM_Items")
            Me.columnCAM_Amt = MyBase.Columns("CAM_Amt")
            Me.columnOther_Amt = MyBase.Columns("Other_Amt")
            Me.columnOther_Account = MyBase.Columns("Other_Account")
            Me.columnCash_Account = MyBase.Columns("Cash_Account")
            Me.columnDep_Cash_Account = MyBase.Columns("Dep_Cash_Account")
            Me.columnUnit_Nbr = MyBase.Columns("Unit_Nbr")
            Me.columnReconciled = MyBase.Columns("Reconciled")
            Me.columnDepositNumber = MyBase.Columns("DepositNumber")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnGroup_Id = New Global.System.Data.DataColumn("Group_Id", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_Id)
            Me.columnProperty_Id = New Global.System.Data.DataColumn("Property_Id", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_Id)
            Me.columnTenant_Id = New Global.System.Data.DataColumn("Tenant_Id", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_Id)
            Me.columnUnit_ID = New Global.System.Data.DataColumn("Unit_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_ID)
            Me.columnProperty_Name = New Global.System.Data.DataColumn("Property_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_Name)
            Me.columnTenant_Name = New Global.System.Data.DataColumn("Tenant_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_Name)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCheck_Nbr = New Global.System.Data.DataColumn("Check_Nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_Nbr)
            Me.columnPostStatus = New Global.System.Data.DataColumn("PostStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostStatus)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnPmtType = New Global.System.Data.DataColumn("PmtType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPmtType)
            Me.columnEntry_Date = New Global.System.Data.DataColumn("Entry_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntry_Date)
            Me.columnPostDate = New Global.System.Data.DataColumn("PostDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostDate)
            Me.columnCheck_Amt = New Global.System.Data.DataColumn("Check_Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_Amt)
            Me.columnAcct_Last_Mo_Dep = New Global.System.Data.DataColumn("Acct_Last_Mo_Dep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Last_Mo_Dep)
            Me.columnLast_Mo_Deposit = New Global.System.Data.DataColumn("Last_Mo_Deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Mo_Deposit)
            Me.columnAcct_Cleaning_Dep = New Global.System.Data.DataColumn("Acct_Cleaning_Dep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Cleaning_Dep)
            Me.columnCleaning_Deposit = New Global.System.Data.DataColumn("Cleaning_Deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleaning_Deposit)
            Me.columnAcct_Security_Dep = New Global.System.Data.DataColumn("Acct_Security_Dep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Security_Dep)
            Me.columnSecurity_Deposit = New Global.System.Data.DataColumn("Security_Deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurity_Deposit)
            Me.columnTax_Amt = New Global.System.Data.DataColumn("Tax_Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax_Amt)
            Me.columnCAM_Items = New Global.System.Data.DataColumn("CAM_Items", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM_Items)
            Me.columnCAM_Amt = New Global.System.Data.DataColumn("CAM_Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM_Amt)
            Me.columnOther_Amt = New Global.System.Data.DataColumn("Other_Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther_Amt)
            Me.columnOther_Account = New Global.System.Data.DataColumn("Other_Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther_Account)
            Me.columnCash_Account = New Global.System.Data.DataColumn("Cash_Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash_Account)
            Me.columnDep_Cash_Account = New Global.System.Data.DataColumn("Dep_Cash_Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDep_Cash_Account)
            Me.columnUnit_Nbr = New Global.System.Data.DataColumn("Unit_Nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_Nbr)
            Me.columnReconciled = New Global.System.Data.DataColumn("Reconciled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReconciled)
            Me.columnDepositNumber = New Global.System.Data.DataColumn("DepositNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositNumber)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnProperty_Name.MaxLength = 120
            Me.columnTenant_Name.MaxLength = 120
            Me.columnDescription.MaxLength = 120
            Me.columnCheck_Nbr.MaxLength = 25
            Me.columnAcct_Last_Mo_Dep.MaxLength = 20
            Me.columnAcct_Cleaning_Dep.MaxLength = 20
            Me.columnAcct_Security_Dep.MaxLength = 20
            Me.columnOther_Account.MaxLength = 20
            Me.columnCash_Account.MaxLength = 20
            Me.columnDep_Cash_Account.MaxLength = 20
            Me.columnUnit_Nbr.MaxLength = 20
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewReceiptsRow() As ReceiptsRow
            Return CType(Me.NewRow,ReceiptsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReceiptsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReceiptsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ReceiptsRowChangedEvent) Is Nothing) Then
                RaiseEvent ReceiptsRowChanged(Me, New ReceiptsRowChangeEvent(CType(e.Row,ReceiptsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReceiptsRowChangingEvent) Is Nothing) Then
                RaiseEvent ReceiptsRowChanging(Me, New ReceiptsRowChangeEvent(CType(e.Row,ReceiptsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReceiptsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReceiptsRowDeleted(Me, New ReceiptsRowChangeEvent(CType(e.Row,ReceiptsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReceiptsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReceiptsRowDeleting(Me, New ReceiptsRowChangeEvent(CType(e.Row,ReceiptsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveReceiptsRow(ByVal row As ReceiptsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds as _2008dataDataSet = New _2008dataDataSet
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
            attribute2.FixedValue = "ReceiptsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema as Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas as Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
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
    Partial Public Class TChargeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnRecnum As Global.System.Data.DataColumn
        
        Private columnGroup_Id As Global.System.Data.DataColumn
        
        Private columnProperty_Id As Global.System.Data.DataColumn
        
        Private columnUnit_ID As Global.System.Data.DataColumn
        
        Private columnTenant_ID As Global.System.Data.DataColumn
        
        Private columnReceipt_ID As Global.System.Data.DataColumn
        
        Private columnTenant_Name As Global.System.Data.DataColumn
        
        Private columnProperty_Name As Global.System.Data.DataColumn
        
        Private columnUnit_nbr As Global.System.Data.DataColumn
        
        Private columnTenant_Other As Global.System.Data.DataColumn
        
        Private columnAccount As Global.System.Data.DataColumn
        
        Private columnCAMID As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnChg_Date As Global.System.Data.DataColumn
        
        Private columnCheck_Nbr As Global.System.Data.DataColumn
        
        Private columnCheck_Date As Global.System.Data.DataColumn
        
        Private columnNSF_Flag As Global.System.Data.DataColumn
        
        Private columnPayment As Global.System.Data.DataColumn
        
        Private columnCharge As Global.System.Data.DataColumn
        
        Private columnAmtApplied As Global.System.Data.DataColumn
        
        Private columnBalance As Global.System.Data.DataColumn
        
        Private columnPaid As Global.System.Data.DataColumn
        
        Private columnPost_Date As Global.System.Data.DataColumn
        
        Private columnPostStatus As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        Private columnCr_Account As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TCharge"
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
        Public ReadOnly Property RecnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecnum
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
        Public ReadOnly Property Receipt_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceipt_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tenant_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenant_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Property_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_nbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tenant_OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenant_Other
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Chg_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChg_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSF_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSF_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmtAppliedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtApplied
            End Get
        End Property
        
    End Class
    
End Class
