Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ViolationRulesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "ViolationRulesDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ViolationMasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnRULEID As Global.System.Data.DataColumn
        
        Private columnTITLE As Global.System.Data.DataColumn
        
        Private columnCITATION As Global.System.Data.DataColumn
        
        Private columnVERBIAGE As Global.System.Data.DataColumn
        
        Private columnLETTER As Global.System.Data.DataColumn
        
        Private columnSTEP0 As Global.System.Data.DataColumn
        
        Private columnDays0 As Global.System.Data.DataColumn
        
        Private columnFINE0 As Global.System.Data.DataColumn
        
        Private columnAccount0 As Global.System.Data.DataColumn
        
        Private columnLetter0 As Global.System.Data.DataColumn
        
        Private columnSTEP1 As Global.System.Data.DataColumn
        
        Private columnDays1 As Global.System.Data.DataColumn
        
        Private columnFINE1 As Global.System.Data.DataColumn
        
        Private columnAccount1 As Global.System.Data.DataColumn
        
        Private columnLetter1 As Global.System.Data.DataColumn
        
        Private columnSTEP2 As Global.System.Data.DataColumn
        
        Private columnDays2 As Global.System.Data.DataColumn
        
        Private columnFINE2 As Global.System.Data.DataColumn
        
        Private columnAccount2 As Global.System.Data.DataColumn
        
        Private columnLetter2 As Global.System.Data.DataColumn
        
        Private columnSTEP3 As Global.System.Data.DataColumn
        
        Private columnDays3 As Global.System.Data.DataColumn
        
        Private columnFINE3 As Global.System.Data.DataColumn
        
        Private columnAccount3 As Global.System.Data.DataColumn
        
        Private columnLetter3 As Global.System.Data.DataColumn
        
        Private columnSTEP4 As Global.System.Data.DataColumn
        
        Private columnDays4 As Global.System.Data.DataColumn
        
        Private columnFINE4 As Global.System.Data.DataColumn
        
        Private columnAccount4 As Global.System.Data.DataColumn
        
        Private columnLetter4 As Global.System.Data.DataColumn
        
        Private columnSTEP5 As Global.System.Data.DataColumn
        
        Private columnDays5 As Global.System.Data.DataColumn
        
        Private columnFINE5 As Global.System.Data.DataColumn
        
        Private columnAccount5 As Global.System.Data.DataColumn
        
        Private columnLetter5 As Global.System.Data.DataColumn
        
        Private columnSTEP6 As Global.System.Data.DataColumn
        
        Private columnDays6 As Global.System.Data.DataColumn
        
        Private columnFINE6 As Global.System.Data.DataColumn
        
        Private columnAccount6 As Global.System.Data.DataColumn
        
        Private columnLetter6 As Global.System.Data.DataColumn
        
        Private columnSTEP7 As Global.System.Data.DataColumn
        
        Private columnDays7 As Global.System.Data.DataColumn
        
        Private columnFINE7 As Global.System.Data.DataColumn
        
        Private columnAccount7 As Global.System.Data.DataColumn
        
        Private columnLetter7 As Global.System.Data.DataColumn
        
        Private columnSTEP8 As Global.System.Data.DataColumn
        
        Private columnDays8 As Global.System.Data.DataColumn
        
        Private columnFINE8 As Global.System.Data.DataColumn
        
        Private columnLetter8 As Global.System.Data.DataColumn
        
        Private columnAccount8 As Global.System.Data.DataColumn
        
        Private columnSTEP9 As Global.System.Data.DataColumn
        
        Private columnDays9 As Global.System.Data.DataColumn
        
        Private columnFINE9 As Global.System.Data.DataColumn
        
        Private columnAccount9 As Global.System.Data.DataColumn
        
        Private columnLetter9 As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ViolationMaster"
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
        Public ReadOnly Property RULEIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRULEID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CITATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCITATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VERBIAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVERBIAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LETTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLETTER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STEP0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Days0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINE0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINE0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Account0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Letter0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STEP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Days1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Account1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Letter1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STEP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Days2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Account2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Letter2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STEP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Days3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINE3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Account3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Letter3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STEP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Days4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINE4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Account4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Letter4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STEP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Days5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINE5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Account5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Letter5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STEP6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Days6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINE6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINE6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Account6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Letter6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STEP7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Days7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINE7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINE7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Account7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Letter7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STEP8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Days8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINE8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINE8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Letter8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Account8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STEP9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Days9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINE9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINE9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Account9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Letter9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter9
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ViolationMasterRow
            Get
                Return CType(Me.Rows(index),ViolationMasterRow)
            End Get
        End Property
        
        Public Event ViolationMasterRowChanging As ViolationMasterRowChangeEventHandler
        
        Public Event ViolationMasterRowChanged As ViolationMasterRowChangeEventHandler
        
        Public Event ViolationMasterRowDeleting As ViolationMasterRowChangeEventHandler
        
        Public Event ViolationMasterRowDeleted As ViolationMasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddViolationMasterRow(ByVal row As ViolationMasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddViolationMasterRow( _
                    ByVal ID As System.Guid,  _
                    ByVal RULEID As String,  _
                    ByVal TITLE As String,  _
                    ByVal CITATION As String,  _
                    ByVal VERBIAGE As String,  _
                    ByVal LETTER As String,  _
                    ByVal STEP0 As String,  _
                    ByVal Days0 As Short,  _
                    ByVal FINE0 As Decimal,  _
                    ByVal Account0 As String,  _
                    ByVal Letter0 As String,  _
                    ByVal STEP1 As String,  _
                    ByVal Days1 As Short,  _
                    ByVal FINE1 As Decimal,  _
                    ByVal Account1 As String,  _
                    ByVal Letter1 As String,  _
                    ByVal STEP2 As String,  _
                    ByVal Days2 As Short,  _
                    ByVal FINE2 As Decimal,  _
                    ByVal Account2 As String,  _
                    ByVal Letter2 As String,  _
                    ByVal STEP3 As String,  _
                    ByVal Days3 As Short,  _
                    ByVal FINE3 As Decimal,  _
                    ByVal Account3 As String,  _
                    ByVal Letter3 As String,  _
                    ByVal STEP4 As String,  _
                    ByVal Days4 As Short,  _
                    ByVal FINE4 As Decimal,  _
                    ByVal Account4 As String,  _
                    ByVal Letter4 As String,  _
                    ByVal STEP5 As String,  _
                    ByVal Days5 As Short,  _
                    ByVal FINE5 As Decimal,  _
                    ByVal Account5 As String,  _
                    ByVal Letter5 As String,  _
                    ByVal STEP6 As String,  _
                    ByVal Days6 As Short,  _
                    ByVal FINE6 As Decimal,  _
                    ByVal Account6 As String,  _
                    ByVal Letter6 As String,  _
                    ByVal STEP7 As String,  _
                    ByVal Days7 As Short,  _
                    ByVal FINE7 As Decimal,  _
                    ByVal Account7 As String,  _
                    ByVal Letter7 As String,  _
                    ByVal STEP8 As String,  _
                    ByVal Days8 As Short,  _
                    ByVal FINE8 As Decimal,  _
                    ByVal Letter8 As String,  _
                    ByVal Account8 As String,  _
                    ByVal STEP9 As String,  _
                    ByVal Days9 As Short,  _
                    ByVal FINE9 As Decimal,  _
                    ByVal Account9 As String,  _
                    ByVal Letter9 As String,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String) As ViolationMasterRow
            Dim rowViolationMasterRow As ViolationMasterRow = CType(Me.NewRow,ViolationMasterRow)
            Dim columnValuesArray() As Object = New Object() {ID, RULEID, TITLE, CITATION, VERBIAGE, LETTER, STEP0, Days0, FINE0, Account0, Letter0, STEP1, Days1, FINE1, Account1, Letter1, STEP2, Days2, FINE2, Account2, Letter2, STEP3, Days3, FINE3, Account3, Letter3, STEP4, Days4, FINE4, Account4, Letter4, STEP5, Days5, FINE5, Account5, Letter5, STEP6, Days6, FINE6, Account6, Letter6, STEP7, Days7, FINE7, Account7, Letter7, STEP8, Days8, FINE8, Letter8, Account8, STEP9, Days9, FINE9, Account9, Letter9, Date_Update, Updated_by}
            rowViolationMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowViolationMasterRow)
            Return rowViolationMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As ViolationMasterRow
            Return CType(Me.Rows.Find(New Object() {ID}),ViolationMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ViolationMasterDataTable = CType(MyBase.Clone,ViolationMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ViolationMasterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnRULEID = MyBase.Columns("RULEID")
            Me.columnTITLE = MyBase.Columns("TITLE")
            Me.columnCITATION = MyBase.Columns("CITATION")
            Me.columnVERBIAGE = MyBase.Columns("VERBIAGE")
            Me.columnLETTER = MyBase.Columns("LETTER")
            Me.columnSTEP0 = MyBase.Columns("STEP0")
            Me.columnDays0 = MyBase.Columns("Days0")
            Me.columnFINE0 = MyBase.Columns("FINE0")
            Me.columnAccount0 = MyBase.Columns("Account0")
            Me.columnLetter0 = MyBase.Columns("Letter0")
            Me.columnSTEP1 = MyBase.Columns("STEP1")
            Me.columnDays1 = MyBase.Columns("Days1")
            Me.columnFINE1 = MyBase.Columns("FINE1")
            Me.columnAccount1 = MyBase.Columns("Account1")
            Me.columnLetter1 = MyBase.Columns("Letter1")
            Me.columnSTEP2 = MyBase.Columns("STEP2")
            Me.columnDays2 = MyBase.Columns("Days2")
            Me.columnFINE2 = MyBase.Columns("FINE2")
            Me.columnAccount2 = MyBase.Columns("Account2")
            Me.columnLetter2 = MyBase.Columns("Letter2")
            Me.columnSTEP3 = MyBase.Columns("STEP3")
            Me.columnDays3 = MyBase.Columns("Days3")
            Me.columnFINE3 = MyBase.Columns("FINE3")
            Me.columnAccount3 = MyBase.Columns("Account3")
            Me.columnLetter3 = MyBase.Columns("Letter3")
            Me.columnSTEP4 = MyBase.Columns("STEP4")
            Me.columnDays4 = MyBase.Columns("Days4")
            Me.columnFINE4 = MyBase.Columns("FINE4")
            Me.columnAccount4 = MyBase.Columns("Account4")
            Me.columnLetter4 = MyBase.Columns("Letter4")
            Me.columnSTEP5 = MyBase.Columns("STEP5")
            Me.columnDays5 = MyBase.Columns("Days5")
            Me.columnFINE5 = MyBase.Columns("FINE5")
            Me.columnAccount5 = MyBase.Columns("Account5")
            Me.columnLetter5 = MyBase.Columns("Letter5")
            Me.columnSTEP6 = MyBase.Columns("STEP6")
            Me.columnDays6 = MyBase.Columns("Days6")
            Me.columnFINE6 = MyBase.Columns("FINE6")
            Me.columnAccount6 = MyBase.Columns("Account6")
            Me.columnLetter6 = MyBase.Columns("Letter6")
            Me.columnSTEP7 = MyBase.Columns("STEP7")
            Me.columnDays7 = MyBase.Columns("Days7")
            Me.columnFINE7 = MyBase.Columns("FINE7")
            Me.columnAccount7 = MyBase.Columns("Account7")
            Me.columnLetter7 = MyBase.Columns("Letter7")
            Me.columnSTEP8 = MyBase.Columns("STEP8")
            Me.columnDays8 = MyBase.Columns("Days8")
            Me.columnFINE8 = MyBase.Columns("FINE8")
            Me.columnLetter8 = MyBase.Columns("Letter8")
            Me.columnAccount8 = MyBase.Columns("Account8")
            Me.columnSTEP9 = MyBase.Columns("STEP9")
            Me.columnDays9 = MyBase.Columns("Days9")
            Me.columnFINE9 = MyBase.Columns("FINE9")
            Me.columnAccount9 = MyBase.Columns("Account9")
            Me.columnLetter9 = MyBase.Columns("Letter9")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub
        
    End Class
    
End Class
