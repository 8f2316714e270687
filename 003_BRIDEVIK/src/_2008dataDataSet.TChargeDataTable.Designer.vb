Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TChecksDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnGrp_Prop As Global.System.Data.DataColumn
        
        Private columnGrp_Prop_Name_Chk As Global.System.Data.DataColumn
        
        Private columnGrp_Id As Global.System.Data.DataColumn
        
        Private columnProp_Id As Global.System.Data.DataColumn
        
        Private columnTenant_Name As Global.System.Data.DataColumn
        
        Private columnCheck_Nbr As Global.System.Data.DataColumn
        
        Private columnCheck_Date As Global.System.Data.DataColumn
        
        Private columnCheck_Amt As Global.System.Data.DataColumn
        
        Private columnNSF_Flag As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TChecks"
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
        Public ReadOnly Property Grp_PropColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrp_Prop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Grp_Prop_Name_ChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrp_Prop_Name_Chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Grp_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrp_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prop_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProp_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tenant_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenant_Name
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
        Public ReadOnly Property Check_AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSF_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSF_Flag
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TChecksRow
            Get
                Return CType(Me.Rows(index),TChecksRow)
            End Get
        End Property
        
        Public Event TChecksRowChanging As TChecksRowChangeEventHandler
        
        Public Event TChecksRowChanged As TChecksRowChangeEventHandler
        
        Public Event TChecksRowDeleting As TChecksRowChangeEventHandler
        
        Public Event TChecksRowDeleted As TChecksRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTChecksRow(ByVal row As TChecksRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTChecksRow(ByVal ID As System.Guid, ByVal Grp_Prop As String, ByVal Grp_Prop_Name_Chk As String, ByVal Grp_Id As String, ByVal Prop_Id As String, ByVal Tenant_Name As String, ByVal Check_Nbr As String, ByVal Check_Date As Date, ByVal Check_Amt As Double, ByVal NSF_Flag As String, ByVal Date_Update As Date, ByVal Updated_by As String) As TChecksRow
            Dim rowTChecksRow As TChecksRow = CType(Me.NewRow,TChecksRow)
            Dim columnValuesArray() As Object = New Object() {ID, Grp_Prop, Grp_Prop_Name_Chk, Grp_Id, Prop_Id, Tenant_Name, Check_Nbr, Check_Date, Check_Amt, NSF_Flag, Date_Update, Updated_by}
            rowTChecksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTChecksRow)
            Return rowTChecksRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As TChecksRow
            Return CType(Me.Rows.Find(New Object() {ID}),TChecksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TChecksDataTable = CType(MyBase.Clone,TChecksDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TChecksDataTable
        End Function
        
    End Class
    
    Partial Public Class TChargeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Post_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPost_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostStatus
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
        Public ReadOnly Property Cr_AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCr_Account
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TChargeRow
            Get
                Return CType(Me.Rows(index),TChargeRow)
            End Get
        End Property
        
        Public Event TChargeRowChanging As TChargeRowChangeEventHandler
        
        Public Event TChargeRowChanged As TChargeRowChangeEventHandler
        
        Public Event TChargeRowDeleting As TChargeRowChangeEventHandler
        
        Public Event TChargeRowDeleted As TChargeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTChargeRow(ByVal row As TChargeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTChargeRow(ByVal ID As System.Guid, ByVal Group_Id As System.Guid, ByVal Property_Id As System.Guid, ByVal Unit_ID As System.Guid, ByVal Tenant_ID As System.Guid, ByVal Receipt_ID As System.Guid, ByVal Tenant_Name As String, ByVal Property_Name As String, ByVal Unit_nbr As String, ByVal Tenant_Other As String, ByVal Account As String, ByVal CAMID As Integer, ByVal Type As Integer, ByVal Description As String, ByVal Chg_Date As Date, ByVal Check_Nbr As String, ByVal Check_Date As Date, ByVal NSF_Flag As Boolean, ByVal Payment As Decimal, ByVal Charge As Decimal, ByVal AmtApplied As Decimal, ByVal Balance As Decimal, ByVal Paid As Boolean, ByVal Post_Date As Date, ByVal PostStatus As Integer, ByVal Date_Update As Date, ByVal Updated_by As String, ByVal Cr_Account As String) As TChargeRow
            Dim rowTChargeRow As TChargeRow = CType(Me.NewRow,TChargeRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Group_Id, Property_Id, Unit_ID, Tenant_ID, Receipt_ID, Tenant_Name, Property_Name, Unit_nbr, Tenant_Other, Account, CAMID, Type, Description, Chg_Date, Check_Nbr, Check_Date, NSF_Flag, Payment, Charge, AmtApplied, Balance, Paid, Post_Date, PostStatus, Date_Update, Updated_by, Cr_Account}
            rowTChargeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTChargeRow)
            Return rowTChargeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRecnum(ByVal Recnum As Integer) As TChargeRow
            Return CType(Me.Rows.Find(New Object() {Recnum}),TChargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TChargeDataTable = CType(MyBase.Clone,TChargeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TChargeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnRecnum = MyBase.Columns("Recnum")
            Me.columnGroup_Id = MyBase.Columns("Group_Id")
            Me.columnProperty_Id = MyBase.Columns("Property_Id")
            Me.columnUnit_ID = MyBase.Columns("Unit_ID")
            Me.columnTenant_ID = MyBase.Columns("Tenant_ID")
            Me.columnReceipt_ID = MyBase.Columns("Receipt_ID")
            Me.columnTenant_Name = MyBase.Columns("Tenant_Name")
            Me.columnProperty_Name = MyBase.Columns("Property_Name")
            Me.columnUnit_nbr = MyBase.Columns("Unit_nbr")
            Me.columnTenant_Other = MyBase.Columns("Tenant_Other")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnCAMID = MyBase.Columns("CAMID")
            Me.columnType = MyBase.Columns("Type")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnChg_Date = MyBase.Columns("Chg_Date")
            Me.columnCheck_Nbr = MyBase.Columns("Check_Nbr")
            Me.columnCheck_Date = MyBase.Columns("Check_Date")
            Me.columnNSF_Flag = MyBase.Columns("NSF_Flag")
            Me.columnPayment = MyBase.Columns("Payment")
            Me.columnCharge = MyBase.Columns("Charge")
            Me.columnAmtApplied = MyBase.Columns("AmtApplied")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnPost_Date = MyBase.Columns("Post_Date")
            Me.columnPostStatus = MyBase.Columns("PostStatus")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
            Me.columnCr_Account = MyBase.Columns("Cr_Account")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnRecnum = New Global.System.Data.DataColumn("Recnum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecnum)
            Me.columnGroup_Id = New Global.System.Data.DataColumn("Group_Id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_Id)
            Me.columnProperty_Id = New Global.System.Data.DataColumn("Property_Id", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_Id)
            Me.columnUnit_ID = New Global.System.Data.DataColumn("Unit_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_ID)
            Me.columnTenant_ID = New Global.System.Data.DataColumn("Tenant_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_ID)
            Me.columnReceipt_ID = New Global.System.Data.DataColumn("Receipt_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_ID)
            Me.columnTenant_Name = New Global.System.Data.DataColumn("Tenant_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_Name)
            Me.columnProperty_Name = New Global.System.Data.DataColumn("Property_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_Name)
            Me.columnUnit_nbr = New Global.System.Data.DataColumn("Unit_nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_nbr)
            Me.columnTenant_Other = New Global.System.Data.DataColumn("Tenant_Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_Other)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnCAMID = New Global.System.Data.DataColumn("CAMID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAMID)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnChg_Date = New Global.System.Data.DataColumn("Chg_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChg_Date)
            Me.columnCheck_Nbr = New Global.System.Data.DataColumn("Check_Nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_Nbr)
            Me.columnCheck_Date = New Global.System.Data.DataColumn("Check_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_Date)
            Me.columnNSF_Flag = New Global.System.Data.DataColumn("NSF_Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSF_Flag)
            Me.columnPayment = New Global.System.Data.DataColumn("Payment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment)
            Me.columnCharge = New Global.System.Data.DataColumn("Charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharge)
            Me.columnAmtApplied = New Global.System.Data.DataColumn("AmtApplied", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtApplied)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnPaid = New Global.System.Data.DataColumn("Paid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnPost_Date = New Global.System.Data.DataColumn("Post_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPost_Date)
            Me.columnPostStatus = New Global.System.Data.DataColumn("PostStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostStatus)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.columnCr_Account = New Global.System.Data.DataColumn("Cr_Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCr_Account)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnRecnum}, true))
            Me.columnRecnum.AutoIncrement = true
            Me.columnRecnum.AllowDBNull = false
            Me.columnRecnum.Unique = true
            Me.columnTenant_Name.MaxLength = 120
            Me.columnProperty_Name.MaxLength = 50
            Me.columnUnit_nbr.MaxLength = 52
            Me.columnTenant_Other.MaxLength = 30
            Me.columnAccount.MaxLength = 20
            Me.columnDescription.MaxLength = 30
            Me.columnCheck_Nbr.MaxLength = 25
            Me.columnUpdated_by.MaxLength = 50
            Me.columnCr_Account.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTChargeRow() As TChargeRow
            Return CType(Me.NewRow,TChargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TChargeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TChargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TChargeRowChanged(Me, New TChargeRowChangeEvent(CType(e.Row,TChargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TChargeRowChanging(Me, New TChargeRowChangeEvent(CType(e.Row,TChargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TChargeRowDeleted(Me, New TChargeRowChangeEvent(CType(e.Row,TChargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TChargeRowDeleting(Me, New TChargeRowChangeEvent(CType(e.Row,TChargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTChargeRow(ByVal row As TChargeRow)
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
            attribute2.FixedValue = "TChargeDataTable"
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
    
End Class
