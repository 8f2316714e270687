Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ChecksDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property Print_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrint_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Post_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPost_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SystemPrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemPrint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QueuedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQueued
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vendor_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Entry_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntry_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vendor_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vendor_Addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor_Addr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vendor_Addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor_Addr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vendor_CityStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor_CityState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vendor_ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor_Zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Due_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDue_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReconciledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReconciled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Item_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cash_AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCash_Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vendor_AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor_Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Print_Acct_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrint_Acct_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Invoice_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoice_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Invoice_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoice_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WO_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWO_Number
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChecksRow
            Get
                Return CType(Me.Rows(index),ChecksRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddChecksRow(ByVal row As ChecksRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddChecksRow( _
                    ByVal ID As System.Guid,  _
                    ByVal parentCheckBookRowByFK_CheckBook_Checks As CheckBookRow,  _
                    ByVal Print_Date As Date,  _
                    ByVal PostStatus As Integer,  _
                    ByVal Post_date As Date,  _
                    ByVal Print As Boolean,  _
                    ByVal Post As Boolean,  _
                    ByVal SystemPrint As Boolean,  _
                    ByVal Queued As Boolean,  _
                    ByVal Vendor_Id As System.Guid,  _
                    ByVal Entry_Date As Date,  _
                    ByVal Check_Nbr As String,  _
                    ByVal Check_Amt As Decimal,  _
                    ByVal Vendor_Name As String,  _
                    ByVal Vendor_Addr1 As String,  _
                    ByVal Vendor_Addr2 As String,  _
                    ByVal Vendor_CityState As String,  _
                    ByVal Vendor_Zip As String,  _
                    ByVal Due_Date As Date,  _
                    ByVal Reconciled As Boolean,  _
                    ByVal Item_count As Short,  _
                    ByVal Cash_Account As String,  _
                    ByVal Memo As String,  _
                    ByVal Vendor_Account As String,  _
                    ByVal Print_Acct_Nbr As Boolean,  _
                    ByVal Invoice_Number As String,  _
                    ByVal Invoice_ID As System.Guid,  _
                    ByVal WO_Number As Integer,  _
                    ByVal Type As Integer,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String) As ChecksRow
            Dim rowChecksRow As ChecksRow = CType(Me.NewRow,ChecksRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Print_Date, PostStatus, Post_date, Print, Post, SystemPrint, Queued, Vendor_Id, Entry_Date, Check_Nbr, Check_Amt, Vendor_Name, Vendor_Addr1, Vendor_Addr2, Vendor_CityState, Vendor_Zip, Due_Date, Reconciled, Item_count, Cash_Account, Memo, Vendor_Account, Print_Acct_Nbr, Invoice_Number, Invoice_ID, WO_Number, Type, Date_Update, Updated_by}
            If (Not (parentCheckBookRowByFK_CheckBook_Checks) Is Nothing) Then
                columnValuesArray(1) = parentCheckBookRowByFK_CheckBook_Checks(0)
            End If
            rowChecksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowChecksRow)
            Return rowChecksRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As ChecksRow
            Return CType(Me.Rows.Find(New Object() {ID}),ChecksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChecksDataTable = CType(MyBase.Clone,ChecksDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChecksDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnGroup_Id = MyBase.Columns("Group_Id")
            Me.columnPrint_Date = MyBase.Columns("Print_Date")
            Me.columnPostStatus = MyBase.Columns("PostStatus")
            Me.columnPost_date = MyBase.Columns("Post_date")
            Me.columnPrint = MyBase.Columns("Print")
            Me.columnPost = MyBase.Columns("Post")
            Me.columnSystemPrint = MyBase.Columns("SystemPrint")
            Me.columnQueued = MyBase.Columns("Queued")
            Me.columnVendor_Id = MyBase.Columns("Vendor_Id")
            Me.columnEntry_Date = MyBase.Columns("Entry_Date")
            Me.columnCheck_Nbr = MyBase.Columns("Check_Nbr")
            Me.columnCheck_Amt = MyBase.Columns("Check_Amt")
            Me.columnVendor_Name = MyBase.Columns("Vendor_Name")
            Me.columnVendor_Addr1 = MyBase.Columns("Vendor_Addr1")
            Me.columnVendor_Addr2 = MyBase.Columns("Vendor_Addr2")
            Me.columnVendor_CityState = MyBase.Columns("Vendor_CityState")
            Me.columnVendor_Zip = MyBase.Columns("Vendor_Zip")
            Me.columnDue_Date = MyBase.Columns("Due_Date")
            Me.columnReconciled = MyBase.Columns("Reconciled")
            Me.columnItem_count = MyBase.Columns("Item_count")
            Me.columnCash_Account = MyBase.Columns("Cash_Account")
            Me.columnMemo = MyBase.Columns("Memo")
            Me.columnVendor_Account = MyBase.Columns("Vendor_Account")
            Me.columnPrint_Acct_Nbr = MyBase.Columns("Print_Acct_Nbr")
            Me.columnInvoice_Number = MyBase.Columns("Invoice_Number")
            Me.columnInvoice_ID = MyBase.Columns("Invoice_ID")
            Me.columnWO_Number = MyBase.Columns("WO_Number")
            Me.columnType = MyBase.Columns("Type")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnGroup_Id = New Global.System.Data.DataColumn("Group_Id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_Id)
            Me.columnPrint_Date = New Global.System.Data.DataColumn("Print_Date", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrint_Date)
            Me.columnPostStatus = New Global.System.Data.DataColumn("PostStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostStatus)
            Me.columnPost_date = New Global.System.Data.DataColumn("Post_date", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPost_date)
            Me.columnPrint = New Global.System.Data.DataColumn("Print", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrint)
            Me.columnPost = New Global.System.Data.DataColumn("Post", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPost)
            Me.columnSystemPrint = New Global.System.Data.DataColumn("SystemPrint", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemPrint)
            Me.columnQueued = New Global.System.Data.DataColumn("Queued", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQueued)
            Me.columnVendor_Id = New Global.System.Data.DataColumn("Vendor_Id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_Id)
            Me.columnEntry_Date = New Global.System.Data.DataColumn("Entry_Date", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntry_Date)
            Me.columnCheck_Nbr = New Global.System.Data.DataColumn("Check_Nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_Nbr)
            Me.columnCheck_Amt = New Global.System.Data.DataColumn("Check_Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_Amt)
            Me.columnVendor_Name = New Global.System.Data.DataColumn("Vendor_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_Name)
            Me.columnVendor_Addr1 = New Global.System.Data.DataColumn("Vendor_Addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_Addr1)
            Me.columnVendor_Addr2 = New Global.System.Data.DataColumn("Vendor_Addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_Addr2)
            Me.columnVendor_CityState = New Global.System.Data.DataColumn("Vendor_CityState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_CityState)
            Me.columnVendor_Zip = New Global.System.Data.DataColumn("Vendor_Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_Zip)
            Me.columnDue_Date = New Global.System.Data.DataColumn("Due_Date", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDue_Date)
            Me.columnReconciled = New Global.System.Data.DataColumn("Reconciled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReconciled)
            Me.columnItem_count = New Global.System.Data.DataColumn("Item_count", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem_count)
            Me.columnCash_Account = New Global.System.Data.DataColumn("Cash_Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash_Account)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            Me.columnVendor_Account = New Global.System.Data.DataColumn("Vendor_Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_Account)
            Me.columnPrint_Acct_Nbr = New Global.System.Data.DataColumn("Print_Acct_Nbr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrint_Acct_Nbr)
            Me.columnInvoice_Number = New Global.System.Data.DataColumn("Invoice_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_Number)
            Me.columnInvoice_ID = New Global.System.Data.DataColumn("Invoice_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_ID)
            Me.columnWO_Number = New Global.System.Data.DataColumn("WO_Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWO_Number)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCheck_Nbr.MaxLength = 25
            Me.columnVendor_Name.MaxLength = 60
            Me.columnVendor_Addr1.MaxLength = 120
            Me.columnVendor_Addr2.MaxLength = 120
            Me.columnVendor_CityState.MaxLength = 82
            Me.columnVendor_Zip.MaxLength = 12
            Me.columnCash_Account.MaxLength = 20
            Me.columnMemo.MaxLength = 90
            Me.columnVendor_Account.MaxLength = 20
            Me.columnInvoice_Number.MaxLength = 20
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewChecksRow() As ChecksRow
            Return CType(Me.NewRow,ChecksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChecksRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChecksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ChecksRowChanged(Me, New ChecksRowChangeEvent(CType(e.Row,ChecksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ChecksRowChanging(Me, New ChecksRowChangeEvent(CType(e.Row,ChecksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ChecksRowDeleted(Me, New ChecksRowChangeEvent(CType(e.Row,ChecksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ChecksRowDeleting(Me, New ChecksRowChangeEvent(CType(e.Row,ChecksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveChecksRow(ByVal row As ChecksRow)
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
            attribute2.FixedValue = "ChecksDataTable"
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
        
        Private Sub ChecksDataTable_ColumnChanging(ByVal sender As Global.System.Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.WO_NumberColumn.ColumnName) Then
            End If
        End Sub

        Private Sub ChecksDataTable_ChecksRowChanging(ByVal sender As System.Object, ByVal e As ChecksRowChangeEvent) Handles Me.ChecksRowChanging
        End Sub

    End Class
    
End Class
