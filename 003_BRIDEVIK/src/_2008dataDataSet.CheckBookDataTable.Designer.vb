Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AttachmentsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date_UpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Update
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vendor_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor_id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AttachmentsRow
            Get
                Return CType(Me.Rows(index),AttachmentsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAttachmentsRow(ByVal row As AttachmentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAttachmentsRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Tenant_ID As System.Guid,  _
                    ByVal Property_ID As System.Guid,  _
                    ByVal Unit_ID As System.Guid,  _
                    ByVal Description As String,  _
                    ByVal File As String,  _
                    ByVal Date_Update As Date,  _
                    ByVal Vendor_id As System.Guid,  _
                    ByVal Updated_by As String) As AttachmentsRow
            Dim rowAttachmentsRow As AttachmentsRow = CType(Me.NewRow,AttachmentsRow)
            Dim columnValuesArray() As Object = New Object() {ID, Tenant_ID, Property_ID, Unit_ID, Description, File, Date_Update, Vendor_id, Updated_by}
            rowAttachmentsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAttachmentsRow)
            Return rowAttachmentsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As AttachmentsRow
            Return CType(Me.Rows.Find(New Object() {ID}),AttachmentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttachmentsDataTable = CType(MyBase.Clone,AttachmentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttachmentsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTenant_ID = MyBase.Columns("Tenant_ID")
            Me.columnProperty_ID = MyBase.Columns("Property_ID")
            Me.columnUnit_ID = MyBase.Columns("Unit_ID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnFile = MyBase.Columns("File")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnVendor_id = MyBase.Columns("Vendor_id")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTenant_ID = New Global.System.Data.DataColumn("Tenant_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_ID)
            Me.columnProperty_ID = New Global.System.Data.DataColumn("Property_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_ID)
            Me.columnUnit_ID = New Global.System.Data.DataColumn("Unit_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_ID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnFile = New Global.System.Data.DataColumn("File", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFile)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnVendor_id = New Global.System.Data.DataColumn("Vendor_id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_id)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnDescription.MaxLength = 120
            Me.columnFile.MaxLength = 255
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAttachmentsRow() As AttachmentsRow
            Return CType(Me.NewRow,AttachmentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttachmentsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttachmentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AttachmentsRowChanged(Me, New AttachmentsRowChangeEvent(CType(e.Row,AttachmentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AttachmentsRowChanging(Me, New AttachmentsRowChangeEvent(CType(e.Row,AttachmentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AttachmentsRowDeleted(Me, New AttachmentsRowChangeEvent(CType(e.Row,AttachmentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AttachmentsRowDeleting(Me, New AttachmentsRowChangeEvent(CType(e.Row,AttachmentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAttachmentsRow(ByVal row As AttachmentsRow)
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
            attribute2.FixedValue = "AttachmentsDataTable"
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
    Partial Public Class CheckBookDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCheckBook_Name As Global.System.Data.DataColumn
        
        Private columnAccounting_Method As Global.System.Data.DataColumn
        
        Private columnBusiness As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnFiscal_Yr_Start_Mo As Global.System.Data.DataColumn
        
        Private columnFiscal_Year As Global.System.Data.DataColumn
        
        Private columnFiscal_Begin As Global.System.Data.DataColumn
        
        Private columnFiscal_End As Global.System.Data.DataColumn
        
        Private columnPostAfterDate As Global.System.Data.DataColumn
        
        Private columnChkBk_Code As Global.System.Data.DataColumn
        
        Private columnBank_Id As Global.System.Data.DataColumn
        
        Private columnLockBox_Addr_1 As Global.System.Data.DataColumn
        
        Private columnLockBox_Addr_2 As Global.System.Data.DataColumn
        
        Private columnLockBox_Addr_3 As Global.System.Data.DataColumn
        
        Private columnLockBox_Addr_4 As Global.System.Data.DataColumn
        
        Private columnLockBox_Enabled As Global.System.Data.DataColumn
        
        Private columnBill_Charge_Prompt As Global.System.Data.DataColumn
        
        Private columnBill_Credit_Prompt As Global.System.Data.DataColumn
        
        Private columnAssets_Low As Global.System.Data.DataColumn
        
        Private columnAssets_High As Global.System.Data.DataColumn
        
        Private columnLiab_Low As Global.System.Data.DataColumn
        
        Private columnLiab_High As Global.System.Data.DataColumn
        
        Private columnEquity_Low As Global.System.Data.DataColumn
        
        Private columnEquity_High As Global.System.Data.DataColumn
        
        Private columnIncome_Low As Global.System.Data.DataColumn
        
        Private columnIncome_High As Global.System.Data.DataColumn
        
        Private columnExpense_Low As Global.System.Data.DataColumn
        
        Private columnExpense_High As Global.System.Data.DataColumn
        
        Private columnNum_Digits As Global.System.Data.DataColumn
        
        Private columnAcct_Dep_Cash As Global.System.Data.DataColumn
        
        Private columnAcct_Cash As Global.System.Data.DataColumn
        
        Private columnAcct_Rent_Income As Global.System.Data.DataColumn
        
        Private columnAcct_Other_Fees As Global.System.Data.DataColumn
        
        Private columnAcct_Prepaid As Global.System.Data.DataColumn
        
        Private columnAcct_Late_Fees As Global.System.Data.DataColumn
        
        Private columnAcct_Last_Mo_Deposit As Global.System.Data.DataColumn
        
        Private columnAcct_Pet_Cln_Deposit As Global.System.Data.DataColumn
        
        Private columnAcct_Security_Deposit As Global.System.Data.DataColumn
        
        Private columnAcct_Curr_Earnings As Global.System.Data.DataColumn
        
        Private columnAcct_Payable As Global.System.Data.DataColumn
        
        Private columnAcct_Receivable As Global.System.Data.DataColumn
        
        Private columnAcct_Mgmt_Fee As Global.System.Data.DataColumn
        
        Private columnAcct_Owner_Withdraw As Global.System.Data.DataColumn
        
        Private columnAcct_Retained_Deposits As Global.System.Data.DataColumn
        
        Private columnAcct_SalesTax As Global.System.Data.DataColumn
        
        Private columnAcct_Retained As Global.System.Data.DataColumn
        
        Private columnNext_Journal_Nbr As Global.System.Data.DataColumn
        
        Private columnNext_WO_Nbr As Global.System.Data.DataColumn
        
        Private columnNext_Dep_Nbr As Global.System.Data.DataColumn
        
        Private columnDateFormat As Global.System.Data.DataColumn
        
        Private columnDisplayIndicator As Global.System.Data.DataColumn
        
        Private columnPrintChecks As Global.System.Data.DataColumn
        
        Private columnAutomateCharges As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CheckBook"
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
        Public ReadOnly Property CheckBook_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBook_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Accounting_MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccounting_Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusiness
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiscal_Yr_Start_MoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscal_Yr_Start_Mo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiscal_YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscal_Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiscal_BeginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscal_Begin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiscal_EndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscal_End
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostAfterDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostAfterDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChkBk_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChkBk_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LockBox_Addr_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockBox_Addr_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LockBox_Addr_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockBox_Addr_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LockBox_Addr_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockBox_Addr_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LockBox_Addr_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockBox_Addr_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LockBox_EnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockBox_Enabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bill_Charge_PromptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBill_Charge_Prompt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bill_Credit_PromptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBill_Credit_Prompt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Assets_LowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssets_Low
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Assets_HighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssets_High
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Liab_LowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiab_Low
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Liab_HighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiab_High
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Equity_LowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquity_Low
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Equity_HighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquity_High
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Income_LowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncome_Low
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Income_HighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncome_High
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expense_LowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpense_Low
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expense_HighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpense_High
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Num_DigitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Digits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Dep_CashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Dep_Cash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_CashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Cash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Rent_IncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Rent_Income
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Other_FeesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Other_Fees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_PrepaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Prepaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Late_FeesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Late_Fees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Last_Mo_DepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Last_Mo_Deposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Pet_Cln_DepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Pet_Cln_Deposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Security_DepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Security_Deposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Curr_EarningsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Curr_Earnings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_PayableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Payable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_ReceivableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Receivable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Mgmt_FeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Mgmt_Fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Owner_WithdrawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Owner_Withdraw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Retained_DepositsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Retained_Deposits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_SalesTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_SalesTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_RetainedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Retained
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Next_Journal_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNext_Journal_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Next_WO_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNext_WO_Nbr
            End Get
        End Property
        
    End Class
    
End Class
