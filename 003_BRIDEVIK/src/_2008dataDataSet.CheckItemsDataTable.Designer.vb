Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CheckBookDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "CheckBookDataTable"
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
        
        Private Sub CheckBookDataTable_CheckBookRowChanging(ByVal sender As System.Object, ByVal e As _2008dataDataSet.CheckBookRowChangeEvent) Handles Me.CheckBookRowChanging
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CheckItemsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnGroup_ID As Global.System.Data.DataColumn
        
        Private columnCheck_ID As Global.System.Data.DataColumn
        
        Private columnItem_Number As Global.System.Data.DataColumn
        
        Private columnAccount As Global.System.Data.DataColumn
        
        Private columnAmt As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnCash_Account As Global.System.Data.DataColumn
        
        Private columnProperty_Name As Global.System.Data.DataColumn
        
        Private columnUnit_Nbr As Global.System.Data.DataColumn
        
        Private columnUnit_Id As Global.System.Data.DataColumn
        
        Private columnProperty_ID As Global.System.Data.DataColumn
        
        Private columnWO_Number As Global.System.Data.DataColumn
        
        Private columnInvoice_Number As Global.System.Data.DataColumn
        
        Private columnCheck_Nbr As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CheckItems"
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
        Public ReadOnly Property Group_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Item_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cash_AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCash_Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Property_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Property_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WO_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWO_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Invoice_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoice_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Nbr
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CheckItemsRow
            Get
                Return CType(Me.Rows(index),CheckItemsRow)
            End Get
        End Property
        
        Public Event CheckItemsRowChanging As CheckItemsRowChangeEventHandler
        
        Public Event CheckItemsRowChanged As CheckItemsRowChangeEventHandler
        
        Public Event CheckItemsRowDeleting As CheckItemsRowChangeEventHandler
        
        Public Event CheckItemsRowDeleted As CheckItemsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCheckItemsRow(ByVal row As CheckItemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCheckItemsRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Group_ID As System.Guid,  _
                    ByVal parentChecksRowByChecksCheckItems As ChecksRow,  _
                    ByVal Item_Number As Short,  _
                    ByVal Account As String,  _
                    ByVal Amt As Decimal,  _
                    ByVal Description As String,  _
                    ByVal Cash_Account As String,  _
                    ByVal Property_Name As String,  _
                    ByVal Unit_Nbr As String,  _
                    ByVal Unit_Id As System.Guid,  _
                    ByVal Property_ID As System.Guid,  _
                    ByVal WO_Number As Integer,  _
                    ByVal Invoice_Number As Integer,  _
                    ByVal Check_Nbr As String,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String) As CheckItemsRow
            Dim rowCheckItemsRow As CheckItemsRow = CType(Me.NewRow,CheckItemsRow)
            Dim columnValuesArray() As Object = New Object() {ID, Group_ID, Nothing, Item_Number, Account, Amt, Description, Cash_Account, Property_Name, Unit_Nbr, Unit_Id, Property_ID, WO_Number, Invoice_Number, Check_Nbr, Date_Update, Updated_by}
            If (Not (parentChecksRowByChecksCheckItems) Is Nothing) Then
                columnValuesArray(2) = parentChecksRowByChecksCheckItems(0)
            End If
            rowCheckItemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCheckItemsRow)
            Return rowCheckItemsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As CheckItemsRow
            Return CType(Me.Rows.Find(New Object() {ID}),CheckItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CheckItemsDataTable = CType(MyBase.Clone,CheckItemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CheckItemsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnGroup_ID = MyBase.Columns("Group_ID")
            Me.columnCheck_ID = MyBase.Columns("Check_ID")
            Me.columnItem_Number = MyBase.Columns("Item_Number")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnAmt = MyBase.Columns("Amt")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCash_Account = MyBase.Columns("Cash_Account")
            Me.columnProperty_Name = MyBase.Columns("Property_Name")
            Me.columnUnit_Nbr = MyBase.Columns("Unit_Nbr")
            Me.columnUnit_Id = MyBase.Columns("Unit_Id")
            Me.columnProperty_ID = MyBase.Columns("Property_ID")
            Me.columnWO_Number = MyBase.Columns("WO_Number")
            Me.columnInvoice_Number = MyBase.Columns("Invoice_Number")
            Me.columnCheck_Nbr = MyBase.Columns("Check_Nbr")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnGroup_ID = New Global.System.Data.DataColumn("Group_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_ID)
            Me.columnCheck_ID = New Global.System.Data.DataColumn("Check_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_ID)
            Me.columnItem_Number = New Global.System.Data.DataColumn("Item_Number", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem_Number)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnAmt = New Global.System.Data.DataColumn("Amt", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCash_Account = New Global.System.Data.DataColumn("Cash_Account", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash_Account)
            Me.columnProperty_Name = New Global.System.Data.DataColumn("Property_Name", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_Name)
            Me.columnUnit_Nbr = New Global.System.Data.DataColumn("Unit_Nbr", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_Nbr)
            Me.columnUnit_Id = New Global.System.Data.DataColumn("Unit_Id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_Id)
            Me.columnProperty_ID = New Global.System.Data.DataColumn("Property_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_ID)
            Me.columnWO_Number = New Global.System.Data.DataColumn("WO_Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWO_Number)
            Me.columnInvoice_Number = New Global.System.Data.DataColumn("Invoice_Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_Number)
            Me.columnCheck_Nbr = New Global.System.Data.DataColumn("Check_Nbr", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_Nbr)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnAccount.MaxLength = 20
            Me.columnDescription.MaxLength = 60
            Me.columnCash_Account.MaxLength = 20
            Me.columnProperty_Name.MaxLength = 50
            Me.columnUnit_Nbr.MaxLength = 50
            Me.columnCheck_Nbr.MaxLength = 25
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCheckItemsRow() As CheckItemsRow
            Return CType(Me.NewRow,CheckItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CheckItemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CheckItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CheckItemsRowChangedEvent) Is Nothing) Then
                RaiseEvent CheckItemsRowChanged(Me, New CheckItemsRowChangeEvent(CType(e.Row,CheckItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CheckItemsRowChangingEvent) Is Nothing) Then
                RaiseEvent CheckItemsRowChanging(Me, New CheckItemsRowChangeEvent(CType(e.Row,CheckItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CheckItemsRowDeletedEvent) Is Nothing) Then
                RaiseEvent CheckItemsRowDeleted(Me, New CheckItemsRowChangeEvent(CType(e.Row,CheckItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CheckItemsRowDeletingEvent) Is Nothing) Then
                RaiseEvent CheckItemsRowDeleting(Me, New CheckItemsRowChangeEvent(CType(e.Row,CheckItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCheckItemsRow(ByVal row As CheckItemsRow)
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
            attribute2.FixedValue = "CheckItemsDataTable"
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
        
        Private Sub CheckItemsDataTable_Initialized(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Initialized
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ChecksDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnGroup_Id As Global.System.Data.DataColumn
        
        Private columnPrint_Date As Global.System.Data.DataColumn
        
        Private columnPostStatus As Global.System.Data.DataColumn
        
        Private columnPost_date As Global.System.Data.DataColumn
        
        Private columnPrint As Global.System.Data.DataColumn
        
        Private columnPost As Global.System.Data.DataColumn
        
        Private columnSystemPrint As Global.System.Data.DataColumn
        
        Private columnQueued As Global.System.Data.DataColumn
        
        Private columnVendor_Id As Global.System.Data.DataColumn
        
        Private columnEntry_Date As Global.System.Data.DataColumn
        
        Private columnCheck_Nbr As Global.System.Data.DataColumn
        
        Private columnCheck_Amt As Global.System.Data.DataColumn
        
        Private columnVendor_Name As Global.System.Data.DataColumn
        
        Private columnVendor_Addr1 As Global.System.Data.DataColumn
        
        Private columnVendor_Addr2 As Global.System.Data.DataColumn
        
        Private columnVendor_CityState As Global.System.Data.DataColumn
        
        Private columnVendor_Zip As Global.System.Data.DataColumn
        
        Private columnDue_Date As Global.System.Data.DataColumn
        
        Private columnReconciled As Global.System.Data.DataColumn
        
        Private columnItem_count As Global.System.Data.DataColumn
        
        Private columnCash_Account As Global.System.Data.DataColumn
        
        Private columnMemo As Global.System.Data.DataColumn
        
        Private columnVendor_Account As Global.System.Data.DataColumn
        
        Private columnPrint_Acct_Nbr As Global.System.Data.DataColumn
        
        Private columnInvoice_Number As Global.System.Data.DataColumn
        
        Private columnInvoice_ID As Global.System.Data.DataColumn
        
        Private columnWO_Number As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Checks"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event ChecksRowChanging As ChecksRowChangeEventHandler
        
        Public Event ChecksRowChanged As ChecksRowChangeEventHandler
        
        Public Event ChecksRowDeleting As ChecksRowChangeEventHandler
        
        Public Event ChecksRowDeleted As ChecksRowChangeEventHandler
        
    End Class
    
End Class
