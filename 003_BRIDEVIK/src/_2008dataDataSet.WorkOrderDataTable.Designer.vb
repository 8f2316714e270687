Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIOLATIONSDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTenant_ID = MyBase.Columns("Tenant_ID")
            Me.columnVIOLATION_ID = MyBase.Columns("VIOLATION_ID")
            Me.columnGroup_ID = MyBase.Columns("Group_ID")
            Me.columnProperty_ID = MyBase.Columns("Property_ID")
            Me.columnTENANT = MyBase.Columns("TENANT")
            Me.columnProperty_Name = MyBase.Columns("Property_Name")
            Me.columnUnit_Nbr = MyBase.Columns("Unit_Nbr")
            Me.columnTITLE = MyBase.Columns("TITLE")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnDate_Created = MyBase.Columns("Date_Created")
            Me.columnDate_Next_Step = MyBase.Columns("Date_Next_Step")
            Me.columnDate_Next_Inspect = MyBase.Columns("Date_Next_Inspect")
            Me.columnStep = MyBase.Columns("Step")
            Me.columnFine = MyBase.Columns("Fine")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnLetter = MyBase.Columns("Letter")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnHistory = MyBase.Columns("History")
            Me.columnVERBIAGE = MyBase.Columns("VERBIAGE")
            Me.columnCITATION = MyBase.Columns("CITATION")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTenant_ID = New Global.System.Data.DataColumn("Tenant_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_ID)
            Me.columnVIOLATION_ID = New Global.System.Data.DataColumn("VIOLATION_ID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIOLATION_ID)
            Me.columnGroup_ID = New Global.System.Data.DataColumn("Group_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_ID)
            Me.columnProperty_ID = New Global.System.Data.DataColumn("Property_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_ID)
            Me.columnTENANT = New Global.System.Data.DataColumn("TENANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTENANT)
            Me.columnProperty_Name = New Global.System.Data.DataColumn("Property_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_Name)
            Me.columnUnit_Nbr = New Global.System.Data.DataColumn("Unit_Nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_Nbr)
            Me.columnTITLE = New Global.System.Data.DataColumn("TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnDate_Created = New Global.System.Data.DataColumn("Date_Created", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Created)
            Me.columnDate_Next_Step = New Global.System.Data.DataColumn("Date_Next_Step", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Next_Step)
            Me.columnDate_Next_Inspect = New Global.System.Data.DataColumn("Date_Next_Inspect", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Next_Inspect)
            Me.columnStep = New Global.System.Data.DataColumn("Step", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnStep.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "StepColumn")
            Me.columnStep.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnStep")
            Me.columnStep.ExtendedProperties.Add("Generator_UserColumnName", "Step")
            MyBase.Columns.Add(Me.columnStep)
            Me.columnFine = New Global.System.Data.DataColumn("Fine", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnLetter = New Global.System.Data.DataColumn("Letter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetter)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnHistory = New Global.System.Data.DataColumn("History", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistory)
            Me.columnVERBIAGE = New Global.System.Data.DataColumn("VERBIAGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVERBIAGE)
            Me.columnCITATION = New Global.System.Data.DataColumn("CITATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITATION)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnTENANT.MaxLength = 30
            Me.columnProperty_Name.MaxLength = 50
            Me.columnUnit_Nbr.MaxLength = 10
            Me.columnTITLE.MaxLength = 60
            Me.columnStatus.MaxLength = 10
            Me.columnStep.MaxLength = 60
            Me.columnAccount.MaxLength = 20
            Me.columnLetter.MaxLength = 254
            Me.columnComments.MaxLength = 536870910
            Me.columnHistory.MaxLength = 536870910
            Me.columnVERBIAGE.MaxLength = 536870910
            Me.columnCITATION.MaxLength = 536870910
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVIOLATIONSRow() As VIOLATIONSRow
            Return CType(Me.NewRow,VIOLATIONSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIOLATIONSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIOLATIONSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VIOLATIONSRowChanged(Me, New VIOLATIONSRowChangeEvent(CType(e.Row,VIOLATIONSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VIOLATIONSRowChanging(Me, New VIOLATIONSRowChangeEvent(CType(e.Row,VIOLATIONSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VIOLATIONSRowDeleted(Me, New VIOLATIONSRowChangeEvent(CType(e.Row,VIOLATIONSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VIOLATIONSRowDeleting(Me, New VIOLATIONSRowChangeEvent(CType(e.Row,VIOLATIONSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVIOLATIONSRow(ByVal row As VIOLATIONSRow)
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
            attribute2.FixedValue = "VIOLATIONSDataTable"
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
    Partial Public Class WorkOrderDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnGroup_Id As Global.System.Data.DataColumn
        
        Private columnProperty_ID As Global.System.Data.DataColumn
        
        Private columnUnit_nbr As Global.System.Data.DataColumn
        
        Private columnUnit_id As Global.System.Data.DataColumn
        
        Private columnVendor_ID As Global.System.Data.DataColumn
        
        Private columnWO_NBR As Global.System.Data.DataColumn
        
        Private columnEst_Cost As Global.System.Data.DataColumn
        
        Private columnAct_Cost As Global.System.Data.DataColumn
        
        Private columnVndr_Invoice As Global.System.Data.DataColumn
        
        Private columnAdd_Date As Global.System.Data.DataColumn
        
        Private columnEst_Comp_Date As Global.System.Data.DataColumn
        
        Private columnAct_Comp_Date As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnGL_Account As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnHours As Global.System.Data.DataColumn
        
        Private columnCheck_Nbr As Global.System.Data.DataColumn
        
        Private columnCheck_Date_Paid As Global.System.Data.DataColumn
        
        Private columnCheck_Amt As Global.System.Data.DataColumn
        
        Private columnSched_Date As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WorkOrder"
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
        Public ReadOnly Property Property_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_nbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vendor_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WO_NBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWO_NBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Est_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEst_Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Act_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vndr_InvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVndr_Invoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Add_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdd_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Est_Comp_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEst_Comp_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Act_Comp_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Comp_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GL_AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGL_Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_Date_PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Date_Paid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sched_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSched_Date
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As WorkOrderRow
            Get
                Return CType(Me.Rows(index),WorkOrderRow)
            End Get
        End Property
        
        Public Event WorkOrderRowChanging As WorkOrderRowChangeEventHandler
        
        Public Event WorkOrderRowChanged As WorkOrderRowChangeEventHandler
        
        Public Event WorkOrderRowDeleting As WorkOrderRowChangeEventHandler
        
        Public Event WorkOrderRowDeleted As WorkOrderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWorkOrderRow(ByVal row As WorkOrderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWorkOrderRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Group_Id As System.Guid,  _
                    ByVal Property_ID As System.Guid,  _
                    ByVal Unit_nbr As String,  _
                    ByVal Unit_id As System.Guid,  _
                    ByVal Vendor_ID As System.Guid,  _
                    ByVal WO_NBR As Integer,  _
                    ByVal Est_Cost As Decimal,  _
                    ByVal Act_Cost As Decimal,  _
                    ByVal Vndr_Invoice As String,  _
                    ByVal Add_Date As Date,  _
                    ByVal Est_Comp_Date As Date,  _
                    ByVal Act_Comp_Date As Date,  _
                    ByVal Title As String,  _
                    ByVal Description As String,  _
                    ByVal Notes As String,  _
                    ByVal GL_Account As String,  _
                    ByVal Status As Integer,  _
                    ByVal Hours As Double,  _
                    ByVal Check_Nbr As String,  _
                    ByVal Check_Date_Paid As Date,  _
                    ByVal Check_Amt As String,  _
                    ByVal Sched_Date As Date,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String) As WorkOrderRow
            Dim rowWorkOrderRow As WorkOrderRow = CType(Me.NewRow,WorkOrderRow)
            Dim columnValuesArray() As Object = New Object() {ID, Group_Id, Property_ID, Unit_nbr, Unit_id, Vendor_ID, WO_NBR, Est_Cost, Act_Cost, Vndr_Invoice, Add_Date, Est_Comp_Date, Act_Comp_Date, Title, Description, Notes, GL_Account, Status, Hours, Check_Nbr, Check_Date_Paid, Check_Amt, Sched_Date, Date_Update, Updated_by}
            rowWorkOrderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWorkOrderRow)
            Return rowWorkOrderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As WorkOrderRow
            Return CType(Me.Rows.Find(New Object() {ID}),WorkOrderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WorkOrderDataTable = CType(MyBase.Clone,WorkOrderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WorkOrderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnGroup_Id = MyBase.Columns("Group_Id")
            Me.columnProperty_ID = MyBase.Columns("Property_ID")
            Me.columnUnit_nbr = MyBase.Columns("Unit_nbr")
            Me.columnUnit_id = MyBase.Columns("Unit_id")
            Me.columnVendor_ID = MyBase.Columns("Vendor_ID")
            Me.columnWO_NBR = MyBase.Columns("WO_NBR")
            Me.columnEst_Cost = MyBase.Columns("Est_Cost")
            Me.columnAct_Cost = MyBase.Columns("Act_Cost")
            Me.columnVndr_Invoice = MyBase.Columns("Vndr_Invoice")
            Me.columnAdd_Date = MyBase.Columns("Add_Date")
            Me.columnEst_Comp_Date = MyBase.Columns("Est_Comp_Date")
            Me.columnAct_Comp_Date = MyBase.Columns("Act_Comp_Date")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnGL_Account = MyBase.Columns("GL_Account")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnHours = MyBase.Columns("Hours")
            Me.columnCheck_Nbr = MyBase.Columns("Check_Nbr")
            Me.columnCheck_Date_Paid = MyBase.Columns("Check_Date_Paid")
            Me.columnCheck_Amt = MyBase.Columns("Check_Amt")
            Me.columnSched_Date = MyBase.Columns("Sched_Date")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub
        
    End Class
    
End Class
