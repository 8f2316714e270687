Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GLAcctsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GLAcctsRowChangedEvent) Is Nothing) Then
                RaiseEvent GLAcctsRowChanged(Me, New GLAcctsRowChangeEvent(CType(e.Row,GLAcctsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GLAcctsRowChangingEvent) Is Nothing) Then
                RaiseEvent GLAcctsRowChanging(Me, New GLAcctsRowChangeEvent(CType(e.Row,GLAcctsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GLAcctsRowDeletedEvent) Is Nothing) Then
                RaiseEvent GLAcctsRowDeleted(Me, New GLAcctsRowChangeEvent(CType(e.Row,GLAcctsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GLAcctsRowDeletingEvent) Is Nothing) Then
                RaiseEvent GLAcctsRowDeleting(Me, New GLAcctsRowChangeEvent(CType(e.Row,GLAcctsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGLAcctsRow(ByVal row As GLAcctsRow)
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
            attribute2.FixedValue = "GLAcctsDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MICRDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnGroup_ID As Global.System.Data.DataColumn
        
        Private columnAccount As Global.System.Data.DataColumn
        
        Private columnAcct_Name As Global.System.Data.DataColumn
        
        Private columnAcct_Name1 As Global.System.Data.DataColumn
        
        Private columnAcct_Addr1 As Global.System.Data.DataColumn
        
        Private columnAcct_Addr2 As Global.System.Data.DataColumn
        
        Private columnAcct_MISC As Global.System.Data.DataColumn
        
        Private columnBank_Name As Global.System.Data.DataColumn
        
        Private columnBank_Addr1 As Global.System.Data.DataColumn
        
        Private columnBank_Addr2 As Global.System.Data.DataColumn
        
        Private columnContact As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnWebsite As Global.System.Data.DataColumn
        
        Private columnBank_ABA_Number As Global.System.Data.DataColumn
        
        Private columnTransit_Number As Global.System.Data.DataColumn
        
        Private columnOn_Us_Number As Global.System.Data.DataColumn
        
        Private columnPlace_Check_Number As Global.System.Data.DataColumn
        
        Private columnPrint_Check_Number As Global.System.Data.DataColumn
        
        Private columnZeroFill As Global.System.Data.DataColumn
        
        Private columnNumber_Signatures As Global.System.Data.DataColumn
        
        Private columnPrint_Check_Amount As Global.System.Data.DataColumn
        
        Private columnMICR_Check_Width As Global.System.Data.DataColumn
        
        Private columnAltCash As Global.System.Data.DataColumn
        
        Private columnMICR_font As Global.System.Data.DataColumn
        
        Private columnMICR_size As Global.System.Data.DataColumn
        
        Private columnVertical_Align As Global.System.Data.DataColumn
        
        Private columnMICR_Skew As Global.System.Data.DataColumn
        
        Private columnMicr As Global.System.Data.DataColumn
        
        Private columnTopMargin As Global.System.Data.DataColumn
        
        Private columnLeftMargin As Global.System.Data.DataColumn
        
        Private columnCheck_Style As Global.System.Data.DataColumn
        
        Private columnNextCheckNbr As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        Private columnCustomCheck As Global.System.Data.DataColumn
        
        Private columnTaxid As Global.System.Data.DataColumn
        
        Private columnTincd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MICR"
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
        Public ReadOnly Property Group_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Name1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Name1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Addr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_Addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Addr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_MISCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_MISC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank_Addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank_Addr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank_Addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank_Addr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank_ABA_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank_ABA_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Transit_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransit_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property On_Us_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOn_Us_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Place_Check_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlace_Check_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Print_Check_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrint_Check_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZeroFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeroFill
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Number_SignaturesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_Signatures
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Print_Check_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrint_Check_Amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MICR_Check_WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMICR_Check_Width
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MICR_fontColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMICR_font
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MICR_sizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMICR_size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vertical_AlignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVertical_Align
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MICR_SkewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMICR_Skew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MicrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMicr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TopMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTopMargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeftMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftMargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check_StyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck_Style
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NextCheckNbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextCheckNbr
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
        Public ReadOnly Property CustomCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TincdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTincd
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MICRRow
            Get
                Return CType(Me.Rows(index),MICRRow)
            End Get
        End Property
        
        Public Event MICRRowChanging As MICRRowChangeEventHandler
        
        Public Event MICRRowChanged As MICRRowChangeEventHandler
        
        Public Event MICRRowDeleting As MICRRowChangeEventHandler
        
        Public Event MICRRowDeleted As MICRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMICRRow(ByVal row As MICRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMICRRow( _
                    ByVal parentCheckBookRowByFK_CheckBook_MICR As CheckBookRow,  _
                    ByVal Account As String,  _
                    ByVal Acct_Name As String,  _
                    ByVal Acct_Name1 As String,  _
                    ByVal Acct_Addr1 As String,  _
                    ByVal Acct_Addr2 As String,  _
                    ByVal Acct_MISC As String,  _
                    ByVal Bank_Name As String,  _
                    ByVal Bank_Addr1 As String,  _
                    ByVal Bank_Addr2 As String,  _
                    ByVal Contact As String,  _
                    ByVal Email As String,  _
                    ByVal Phone As String,  _
                    ByVal Website As String,  _
                    ByVal Bank_ABA_Number As String,  _
                    ByVal Transit_Number As String,  _
                    ByVal On_Us_Number As String,  _
                    ByVal Place_Check_Number As Integer,  _
                    ByVal Print_Check_Number As Boolean,  _
                    ByVal ZeroFill As Boolean,  _
                    ByVal Number_Signatures As Double,  _
                    ByVal Print_Check_Amount As Boolean,  _
                    ByVal MICR_Check_Width As Double,  _
                    ByVal AltCash As Boolean,  _
                    ByVal MICR_font As String,  _
                    ByVal MICR_size As Double,  _
                    ByVal Vertical_Align As Single,  _
                    ByVal MICR_Skew As Single,  _
                    ByVal Micr As Boolean,  _
                    ByVal TopMargin As Double,  _
                    ByVal LeftMargin As Double,  _
                    ByVal Check_Style As Integer,  _
                    ByVal NextCheckNbr As Integer,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String,  _
                    ByVal CustomCheck As String,  _
                    ByVal Taxid As String,  _
                    ByVal Tincd As Boolean) As MICRRow
            Dim rowMICRRow As MICRRow = CType(Me.NewRow,MICRRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Account, Acct_Name, Acct_Name1, Acct_Addr1, Acct_Addr2, Acct_MISC, Bank_Name, Bank_Addr1, Bank_Addr2, Contact, Email, Phone, Website, Bank_ABA_Number, Transit_Number, On_Us_Number, Place_Check_Number, Print_Check_Number, ZeroFill, Number_Signatures, Print_Check_Amount, MICR_Check_Width, AltCash, MICR_font, MICR_size, Vertical_Align, MICR_Skew, Micr, TopMargin, LeftMargin, Check_Style, NextCheckNbr, Date_Update, Updated_by, CustomCheck, Taxid, Tincd}
            If (Not (parentCheckBookRowByFK_CheckBook_MICR) Is Nothing) Then
                columnValuesArray(0) = parentCheckBookRowByFK_CheckBook_MICR(0)
            End If
            rowMICRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMICRRow)
            Return rowMICRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByGroup_ID(ByVal Group_ID As System.Guid) As MICRRow
            Return CType(Me.Rows.Find(New Object() {Group_ID}),MICRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MICRDataTable = CType(MyBase.Clone,MICRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MICRDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGroup_ID = MyBase.Columns("Group_ID")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnAcct_Name = MyBase.Columns("Acct_Name")
            Me.columnAcct_Name1 = MyBase.Columns("Acct_Name1")
            Me.columnAcct_Addr1 = MyBase.Columns("Acct_Addr1")
            Me.columnAcct_Addr2 = MyBase.Columns("Acct_Addr2")
            Me.columnAcct_MISC = MyBase.Columns("Acct_MISC")
            Me.columnBank_Name = MyBase.Columns("Bank_Name")
            Me.columnBank_Addr1 = MyBase.Columns("Bank_Addr1")
            Me.columnBank_Addr2 = MyBase.Columns("Bank_Addr2")
            Me.columnContact = MyBase.Columns("Contact")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnBank_ABA_Number = MyBase.Columns("Bank_ABA_Number")
            Me.columnTransit_Number = MyBase.Columns("Transit_Number")
            Me.columnOn_Us_Number = MyBase.Columns("On_Us_Number")
            Me.columnPlace_Check_Number = MyBase.Columns("Place_Check_Number")
            Me.columnPrint_Check_Number = MyBase.Columns("Print_Check_Number")
            Me.columnZeroFill = MyBase.Columns("ZeroFill")
            Me.columnNumber_Signatures = MyBase.Columns("Number_Signatures")
            Me.columnPrint_Check_Amount = MyBase.Columns("Print_Check_Amount")
            Me.columnMICR_Check_Width = MyBase.Columns("MICR_Check_Width")
            Me.columnAltCash = MyBase.Columns("AltCash")
            Me.columnMICR_font = MyBase.Columns("MICR_font")
            Me.columnMICR_size = MyBase.Columns("MICR_size")
            Me.columnVertical_Align = MyBase.Columns("Vertical_Align")
            Me.columnMICR_Skew = MyBase.Columns("MICR_Skew")
            Me.columnMicr = MyBase.Columns("Micr")
            Me.columnTopMargin = MyBase.Columns("TopMargin")
            Me.columnLeftMargin = MyBase.Columns("LeftMargin")
            Me.columnCheck_Style = MyBase.Columns("Check_Style")
            Me.columnNextCheckNbr = MyBase.Columns("NextCheckNbr")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
            Me.columnCustomCheck = MyBase.Columns("CustomCheck")
            Me.columnTaxid = MyBase.Columns("Taxid")
            Me.columnTincd = MyBase.Columns("Tincd")
        End Sub
        
    End Class
    
End Class
