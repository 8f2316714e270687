Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Lease_AdjustmentsDataTable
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
        Public ReadOnly Property Lease_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLease_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lease_Adj_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLease_Adj_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Adj_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdj_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adj_perColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadj_per
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adj_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadj_val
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
        Public ReadOnly Property adj_CompletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadj_Completed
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As Lease_AdjustmentsRow
            Get
                Return CType(Me.Rows(index),Lease_AdjustmentsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLease_AdjustmentsRow(ByVal row As Lease_AdjustmentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLease_AdjustmentsRow(ByVal parentLeasesRowByLeasesLease_Adjustments As LeasesRow, ByVal Lease_Adj_Date As Date, ByVal Adj_Type As Integer, ByVal adj_per As Integer, ByVal adj_val As Decimal, ByVal Date_Update As Date, ByVal Updated_by As String, ByVal adj_Completed As Boolean) As Lease_AdjustmentsRow
            Dim rowLease_AdjustmentsRow As Lease_AdjustmentsRow = CType(Me.NewRow,Lease_AdjustmentsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Lease_Adj_Date, Adj_Type, adj_per, adj_val, Date_Update, Updated_by, adj_Completed}
            If (Not (parentLeasesRowByLeasesLease_Adjustments) Is Nothing) Then
                columnValuesArray(1) = parentLeasesRowByLeasesLease_Adjustments(0)
            End If
            rowLease_AdjustmentsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLease_AdjustmentsRow)
            Return rowLease_AdjustmentsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As Lease_AdjustmentsRow
            Return CType(Me.Rows.Find(New Object() {ID}),Lease_AdjustmentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Lease_AdjustmentsDataTable = CType(MyBase.Clone,Lease_AdjustmentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Lease_AdjustmentsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnLease_ID = MyBase.Columns("Lease_ID")
            Me.columnLease_Adj_Date = MyBase.Columns("Lease_Adj_Date")
            Me.columnAdj_Type = MyBase.Columns("Adj_Type")
            Me.columnadj_per = MyBase.Columns("adj_per")
            Me.columnadj_val = MyBase.Columns("adj_val")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
            Me.columnadj_Completed = MyBase.Columns("adj_Completed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLease_ID = New Global.System.Data.DataColumn("Lease_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLease_ID)
            Me.columnLease_Adj_Date = New Global.System.Data.DataColumn("Lease_Adj_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLease_Adj_Date)
            Me.columnAdj_Type = New Global.System.Data.DataColumn("Adj_Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdj_Type)
            Me.columnadj_per = New Global.System.Data.DataColumn("adj_per", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadj_per)
            Me.columnadj_val = New Global.System.Data.DataColumn("adj_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadj_val)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.columnadj_Completed = New Global.System.Data.DataColumn("adj_Completed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadj_Completed)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLease_AdjustmentsRow() As Lease_AdjustmentsRow
            Return CType(Me.NewRow,Lease_AdjustmentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Lease_AdjustmentsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Lease_AdjustmentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Lease_AdjustmentsRowChanged(Me, New Lease_AdjustmentsRowChangeEvent(CType(e.Row,Lease_AdjustmentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Lease_AdjustmentsRowChanging(Me, New Lease_AdjustmentsRowChangeEvent(CType(e.Row,Lease_AdjustmentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Lease_AdjustmentsRowDeleted(Me, New Lease_AdjustmentsRowChangeEvent(CType(e.Row,Lease_AdjustmentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Lease_AdjustmentsRowDeleting(Me, New Lease_AdjustmentsRowChangeEvent(CType(e.Row,Lease_AdjustmentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLease_AdjustmentsRow(ByVal row As Lease_AdjustmentsRow)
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
            attribute2.FixedValue = "Lease_AdjustmentsDataTable"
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
    Partial Public Class ReportsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrder As Global.System.Data.DataColumn
        
        Private columnGroup_ID As Global.System.Data.DataColumn
        
        Private columnGroupName As Global.System.Data.DataColumn
        
        Private columnReportName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnUsrPropSelect1 As Global.System.Data.DataColumn
        
        Private columnProperties As Global.System.Data.DataColumn
        
        Private columncmbSortField As Global.System.Data.DataColumn
        
        Private columncmbLimits As Global.System.Data.DataColumn
        
        Private columncmbFrom As Global.System.Data.DataColumn
        
        Private columncmbTo As Global.System.Data.DataColumn
        
        Private columncmbOpt1 As Global.System.Data.DataColumn
        
        Private columncmbOpt2 As Global.System.Data.DataColumn
        
        Private columncmbOpt3 As Global.System.Data.DataColumn
        
        Private columncmbOpt4 As Global.System.Data.DataColumn
        
        Private columncmbOpt5 As Global.System.Data.DataColumn
        
        Private columnTextBox1 As Global.System.Data.DataColumn
        
        Private columnTextBox2 As Global.System.Data.DataColumn
        
        Private columndtStart As Global.System.Data.DataColumn
        
        Private columndtEnd As Global.System.Data.DataColumn
        
        Private columnUsrAcct1 As Global.System.Data.DataColumn
        
        Private columnUsrAcct2 As Global.System.Data.DataColumn
        
        Private columnCheckBox1 As Global.System.Data.DataColumn
        
        Private columnNumericUpDown1 As Global.System.Data.DataColumn
        
        Private columnNumericUpDown2 As Global.System.Data.DataColumn
        
        Private columnckPageBreak As Global.System.Data.DataColumn
        
        Private columnrbLastname As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Reports"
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
        Public ReadOnly Property OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Group_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReportNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsrPropSelect1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsrPropSelect1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PropertiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperties
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSortFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSortField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbLimitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbLimits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbOpt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbOpt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbOpt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbOpt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbOpt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbOpt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbOpt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbOpt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbOpt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbOpt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TextBox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextBox1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TextBox2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextBox2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsrAcct1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsrAcct1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsrAcct2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsrAcct2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CheckBox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumericUpDown1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericUpDown1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumericUpDown2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericUpDown2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ckPageBreakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnckPageBreak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbLastnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbLastname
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As ReportsRow
            Get
                Return CType(Me.Rows(index),ReportsRow)
            End Get
        End Property
        
        Public Event ReportsRowChanging As ReportsRowChangeEventHandler
        
        Public Event ReportsRowChanged As ReportsRowChangeEventHandler
        
        Public Event ReportsRowDeleting As ReportsRowChangeEventHandler
        
        Public Event ReportsRowDeleted As ReportsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReportsRow(ByVal row As ReportsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReportsRow(ByVal Order As Integer, ByVal Group_ID As System.Guid, ByVal GroupName As String, ByVal ReportName As String, ByVal Description As String, ByVal UsrPropSelect1 As String, ByVal Properties As String, ByVal cmbSortField As String, ByVal cmbLimits As String, ByVal cmbFrom As String, ByVal cmbTo As String, ByVal cmbOpt1 As String, ByVal cmbOpt2 As String, ByVal cmbOpt3 As String, ByVal cmbOpt4 As String, ByVal cmbOpt5 As String, ByVal TextBox1 As String, ByVal TextBox2 As String, ByVal dtStart As Date, ByVal dtEnd As Date, ByVal UsrAcct1 As String, ByVal UsrAcct2 As String, ByVal CheckBox1 As Boolean, ByVal NumericUpDown1 As Integer, ByVal NumericUpDown2 As Integer, ByVal ckPageBreak As Boolean, ByVal rbLastname As Boolean) As ReportsRow
            Dim rowReportsRow As ReportsRow = CType(Me.NewRow,ReportsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Order, Group_ID, GroupName, ReportName, Description, UsrPropSelect1, Properties, cmbSortField, cmbLimits, cmbFrom, cmbTo, cmbOpt1, cmbOpt2, cmbOpt3, cmbOpt4, cmbOpt5, TextBox1, TextBox2, dtStart, dtEnd, UsrAcct1, UsrAcct2, CheckBox1, NumericUpDown1, NumericUpDown2, ckPageBreak, rbLastname}
            rowReportsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportsRow)
            Return rowReportsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As ReportsRow
            Return CType(Me.Rows.Find(New Object() {ID}),ReportsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportsDataTable = CType(MyBase.Clone,ReportsDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
