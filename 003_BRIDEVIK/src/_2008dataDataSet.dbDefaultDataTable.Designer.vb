Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReceiptItemsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnReceipt_ID = MyBase.Columns("Receipt_ID")
            Me.columnCAM_ID = MyBase.Columns("CAM_ID")
            Me.columnCAM_Account = MyBase.Columns("CAM_Account")
            Me.columnCAM_Description = MyBase.Columns("CAM_Description")
            Me.columnCAM_Amount = MyBase.Columns("CAM_Amount")
            Me.columnCheck_Nbr = MyBase.Columns("Check_Nbr")
            Me.columnCAM = MyBase.Columns("CAM")
            Me.columnLate = MyBase.Columns("Late")
            Me.columnRent = MyBase.Columns("Rent")
            Me.columnOnetime = MyBase.Columns("Onetime")
            Me.columnType = MyBase.Columns("Type")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnReceipt_ID = New Global.System.Data.DataColumn("Receipt_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_ID)
            Me.columnCAM_ID = New Global.System.Data.DataColumn("CAM_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM_ID)
            Me.columnCAM_Account = New Global.System.Data.DataColumn("CAM_Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM_Account)
            Me.columnCAM_Description = New Global.System.Data.DataColumn("CAM_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM_Description)
            Me.columnCAM_Amount = New Global.System.Data.DataColumn("CAM_Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM_Amount)
            Me.columnCheck_Nbr = New Global.System.Data.DataColumn("Check_Nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_Nbr)
            Me.columnCAM = New Global.System.Data.DataColumn("CAM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAM)
            Me.columnLate = New Global.System.Data.DataColumn("Late", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLate)
            Me.columnRent = New Global.System.Data.DataColumn("Rent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRent)
            Me.columnOnetime = New Global.System.Data.DataColumn("Onetime", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnetime)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCAM_Account.MaxLength = 20
            Me.columnCAM_Description.MaxLength = 90
            Me.columnCheck_Nbr.MaxLength = 25
            Me.columnUpdated_by.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewReceiptItemsRow() As ReceiptItemsRow
            Return CType(Me.NewRow,ReceiptItemsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReceiptItemsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReceiptItemsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ReceiptItemsRowChangedEvent) Is Nothing) Then
                RaiseEvent ReceiptItemsRowChanged(Me, New ReceiptItemsRowChangeEvent(CType(e.Row,ReceiptItemsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReceiptItemsRowChangingEvent) Is Nothing) Then
                RaiseEvent ReceiptItemsRowChanging(Me, New ReceiptItemsRowChangeEvent(CType(e.Row,ReceiptItemsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReceiptItemsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReceiptItemsRowDeleted(Me, New ReceiptItemsRowChangeEvent(CType(e.Row,ReceiptItemsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReceiptItemsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReceiptItemsRowDeleting(Me, New ReceiptItemsRowChangeEvent(CType(e.Row,ReceiptItemsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveReceiptItemsRow(ByVal row As ReceiptItemsRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "ReceiptItemsDataTable"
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

        Private Sub ReceiptItemsDataTable_ReceiptItemsRowChanging(ByVal sender As System.Object, ByVal e As ReceiptItemsRowChangeEvent) Handles Me.ReceiptItemsRowChanging

        End Sub
    End Class

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dbDefaultDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDirectory As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnLast_Property As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnSavePwd As Global.System.Data.DataColumn
        
        Private columnLast_Pwd As Global.System.Data.DataColumn
        
        Private columnLast_User As Global.System.Data.DataColumn
        
        Private columnLast_CkBook As Global.System.Data.DataColumn
        
        Private columnReport_Full As Global.System.Data.DataColumn
        
        Private columnPostingDate As Global.System.Data.DataColumn
        
        Private columnOwner1099Form As Global.System.Data.DataColumn
        
        Private columnVendor1099Form As Global.System.Data.DataColumn
        
        Private columnCheck_PostDate As Global.System.Data.DataColumn
        
        Private columnLeadZero As Global.System.Data.DataColumn
        
        Private columnComputer_Gen As Global.System.Data.DataColumn
        
        Private columnUseCurrentDate As Global.System.Data.DataColumn
        
        Private columnDateDefault As Global.System.Data.DataColumn
        
        Private columnShowIndicator As Global.System.Data.DataColumn
        
        Private columnStep0 As Global.System.Data.DataColumn
        
        Private columnStep1 As Global.System.Data.DataColumn
        
        Private columnStep2 As Global.System.Data.DataColumn
        
        Private columnStep3 As Global.System.Data.DataColumn
        
        Private columnStep4 As Global.System.Data.DataColumn
        
        Private columnStep5 As Global.System.Data.DataColumn
        
        Private columnStep6 As Global.System.Data.DataColumn
        
        Private columnStep7 As Global.System.Data.DataColumn
        
        Private columnStep8 As Global.System.Data.DataColumn
        
        Private columnStep9 As Global.System.Data.DataColumn
        
        Private columnPasswordsEnabled As Global.System.Data.DataColumn
        
        Private columnDetailedJournal As Global.System.Data.DataColumn
        
        Private columnDefaultState As Global.System.Data.DataColumn
        
        Private columnSalesTax As Global.System.Data.DataColumn
        
        Private columnLogError As Global.System.Data.DataColumn
        
        Private columnCanada As Global.System.Data.DataColumn
        
        Private columnAutoPost As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbDefault"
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
        Public ReadOnly Property DirectoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Last_PropertyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Property
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SavePwdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSavePwd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Last_PwdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Pwd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Last_UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_User
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Last_CkBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_CkBook
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Report_FullColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport_Full
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Owner1099FormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwner1099Form
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vendor1099FormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor1099Form
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_PostDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_PostDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeadZeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeadZero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Computer_GenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComputer_Gen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseCurrentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseCurrentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowIndicator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Step0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStep0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Step1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStep1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Step2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStep2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Step3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStep3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Step4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStep4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Step5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStep5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Step6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStep6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Step7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStep7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Step8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStep8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Step9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStep9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordsEnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasswordsEnabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailedJournalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailedJournal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefaultStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoPost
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbDefaultRow
            Get
                Return CType(Me.Rows(index),dbDefaultRow)
            End Get
        End Property
        
        Public Event dbDefaultRowChanging As dbDefaultRowChangeEventHandler
        
        Public Event dbDefaultRowChanged As dbDefaultRowChangeEventHandler
        
        Public Event dbDefaultRowDeleting As dbDefaultRowChangeEventHandler
        
        Public Event dbDefaultRowDeleted As dbDefaultRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddbDefaultRow(ByVal row As dbDefaultRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddbDefaultRow( _
                    ByVal Directory As String,  _
                    ByVal Last_Property As String,  _
                    ByVal Version As String,  _
                    ByVal SavePwd As Boolean,  _
                    ByVal Last_Pwd As String,  _
                    ByVal Last_User As String,  _
                    ByVal Last_CkBook As String,  _
                    ByVal Report_Full As Boolean,  _
                    ByVal PostingDate As Date,  _
                    ByVal Owner1099Form As String,  _
                    ByVal Vendor1099Form As String,  _
                    ByVal Check_PostDate As Boolean,  _
                    ByVal LeadZero As Double,  _
                    ByVal Computer_Gen As Boolean,  _
                    ByVal UseCurrentDate As Boolean,  _
                    ByVal DateDefault As String,  _
                    ByVal ShowIndicator As Boolean,  _
                    ByVal Step0 As String,  _
                    ByVal Step1 As String,  _
                    ByVal Step2 As String,  _
                    ByVal Step3 As String,  _
                    ByVal Step4 As String,  _
                    ByVal Step5 As String,  _
                    ByVal Step6 As String,  _
                    ByVal Step7 As String,  _
                    ByVal Step8 As String,  _
                    ByVal Step9 As String,  _
                    ByVal PasswordsEnabled As Boolean,  _
                    ByVal DetailedJournal As Boolean,  _
                    ByVal DefaultState As String,  _
                    ByVal SalesTax As Double,  _
                    ByVal LogError As Boolean,  _
                    ByVal Canada As Boolean,  _
                    ByVal AutoPost As Boolean,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String) As dbDefaultRow
            Dim rowdbDefaultRow As dbDefaultRow = CType(Me.NewRow,dbDefaultRow)
            Dim columnValuesArray() As Object = New Object() {Directory, Nothing, Last_Property, Version, SavePwd, Last_Pwd, Last_User, Last_CkBook, Report_Full, PostingDate, Owner1099Form, Vendor1099Form, Check_PostDate, LeadZero, Computer_Gen, UseCurrentDate, DateDefault, ShowIndicator, Step0, Step1, Step2, Step3, Step4, Step5, Step6, Step7, Step8, Step9, PasswordsEnabled, DetailedJournal, DefaultState, SalesTax, LogError, Canada, AutoPost, Date_Update, Updated_by}
            rowdbDefaultRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbDefaultRow)
            Return rowdbDefaultRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As dbDefaultRow
            Return CType(Me.Rows.Find(New Object() {ID}),dbDefaultRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbDefaultDataTable = CType(MyBase.Clone,dbDefaultDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbDefaultDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDirectory = MyBase.Columns("Directory")
            Me.columnID = MyBase.Columns("ID")
            Me.columnLast_Property = MyBase.Columns("Last_Property")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnSavePwd = MyBase.Columns("SavePwd")
            Me.columnLast_Pwd = MyBase.Columns("Last_Pwd")
            Me.columnLast_User = MyBase.Columns("Last_User")
            Me.columnLast_CkBook = MyBase.Columns("Last_CkBook")
            Me.columnReport_Full = MyBase.Columns("Report_Full")
            Me.columnPostingDate = MyBase.Columns("PostingDate")
            Me.columnOwner1099Form = MyBase.Columns("Owner1099Form")
            Me.columnVendor1099Form = MyBase.Columns("Vendor1099Form")
            Me.columnCheck_PostDate = MyBase.Columns("Check_PostDate")
            Me.columnLeadZero = MyBase.Columns("LeadZero")
            Me.columnComputer_Gen = MyBase.Columns("Computer_Gen")
            Me.columnUseCurrentDate = MyBase.Columns("UseCurrentDate")
            Me.columnDateDefault = MyBase.Columns("DateDefault")
            Me.columnShowIndicator = MyBase.Columns("ShowIndicator")
            Me.columnStep0 = MyBase.Columns("Step0")
            Me.columnStep1 = MyBase.Columns("Step1")
            Me.columnStep2 = MyBase.Columns("Step2")
            Me.columnStep3 = MyBase.Columns("Step3")
            Me.columnStep4 = MyBase.Columns("Step4")
            Me.columnStep5 = MyBase.Columns("Step5")
            Me.columnStep6 = MyBase.Columns("Step6")
            Me.columnStep7 = MyBase.Columns("Step7")
            Me.columnStep8 = MyBase.Columns("Step8")
            Me.columnStep9 = MyBase.Columns("Step9")
            Me.columnPasswordsEnabled = MyBase.Columns("PasswordsEnabled")
            Me.columnDetailedJournal = MyBase.Columns("DetailedJournal")
            Me.columnDefaultState = MyBase.Columns("DefaultState")
            Me.columnSalesTax = MyBase.Columns("SalesTax")
            Me.columnLogError = MyBase.Columns("LogError")
            Me.columnCanada = MyBase.Columns("Canada")
            Me.columnAutoPost = MyBase.Columns("AutoPost")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub
        
    End Class
    
End Class
