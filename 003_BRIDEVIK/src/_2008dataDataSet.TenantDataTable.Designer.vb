Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TChecksDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnGrp_Prop = MyBase.Columns("Grp_Prop")
            Me.columnGrp_Prop_Name_Chk = MyBase.Columns("Grp_Prop_Name_Chk")
            Me.columnGrp_Id = MyBase.Columns("Grp_Id")
            Me.columnProp_Id = MyBase.Columns("Prop_Id")
            Me.columnTenant_Name = MyBase.Columns("Tenant_Name")
            Me.columnCheck_Nbr = MyBase.Columns("Check_Nbr")
            Me.columnCheck_Date = MyBase.Columns("Check_Date")
            Me.columnCheck_Amt = MyBase.Columns("Check_Amt")
            Me.columnNSF_Flag = MyBase.Columns("NSF_Flag")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnGrp_Prop = New Global.System.Data.DataColumn("Grp_Prop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrp_Prop)
            Me.columnGrp_Prop_Name_Chk = New Global.System.Data.DataColumn("Grp_Prop_Name_Chk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrp_Prop_Name_Chk)
            Me.columnGrp_Id = New Global.System.Data.DataColumn("Grp_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrp_Id)
            Me.columnProp_Id = New Global.System.Data.DataColumn("Prop_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProp_Id)
            Me.columnTenant_Name = New Global.System.Data.DataColumn("Tenant_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenant_Name)
            Me.columnCheck_Nbr = New Global.System.Data.DataColumn("Check_Nbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_Nbr)
            Me.columnCheck_Date = New Global.System.Data.DataColumn("Check_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_Date)
            Me.columnCheck_Amt = New Global.System.Data.DataColumn("Check_Amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck_Amt)
            Me.columnNSF_Flag = New Global.System.Data.DataColumn("NSF_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSF_Flag)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnGrp_Prop.MaxLength = 12
            Me.columnGrp_Prop_Name_Chk.MaxLength = 52
            Me.columnGrp_Id.MaxLength = 2
            Me.columnProp_Id.MaxLength = 10
            Me.columnTenant_Name.MaxLength = 30
            Me.columnCheck_Nbr.MaxLength = 10
            Me.columnNSF_Flag.MaxLength = 10
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTChecksRow() As TChecksRow
            Return CType(Me.NewRow,TChecksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TChecksRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TChecksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TChecksRowChanged(Me, New TChecksRowChangeEvent(CType(e.Row,TChecksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TChecksRowChanging(Me, New TChecksRowChangeEvent(CType(e.Row,TChecksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TChecksRowDeleted(Me, New TChecksRowChangeEvent(CType(e.Row,TChecksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TChecksRowDeleting(Me, New TChecksRowChangeEvent(CType(e.Row,TChecksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTChecksRow(ByVal row As TChecksRow)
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
            attribute2.FixedValue = "TChecksDataTable"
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
    Partial Public Class TenantDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnGroup_Id As Global.System.Data.DataColumn
        
        Private columnProperty_Id As Global.System.Data.DataColumn
        
        Private columnUnit_Id As Global.System.Data.DataColumn
        
        Private columnUnit_sqft As Global.System.Data.DataColumn
        
        Private columnUnit_Nbr As Global.System.Data.DataColumn
        
        Private columnOccType As Global.System.Data.DataColumn
        
        Private columnDisplayName As Global.System.Data.DataColumn
        
        Private columnBusiness_Name As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnFirst_name As Global.System.Data.DataColumn
        
        Private columnMI As Global.System.Data.DataColumn
        
        Private columnSurname As Global.System.Data.DataColumn
        
        Private columnComplement As Global.System.Data.DataColumn
        
        Private columnTitle2 As Global.System.Data.DataColumn
        
        Private columnFirst_name2 As Global.System.Data.DataColumn
        
        Private columnMI2 As Global.System.Data.DataColumn
        
        Private columnSurname2 As Global.System.Data.DataColumn
        
        Private columnComplement2 As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZip_Code As Global.System.Data.DataColumn
        
        Private columnPhone_Nbr As Global.System.Data.DataColumn
        
        Private columnCell_Nbr As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnTINcd As Global.System.Data.DataColumn
        
        Private columnSoc_Sec_Nbr As Global.System.Data.DataColumn
        
        Private columnDrivers_Lic As Global.System.Data.DataColumn
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnNbr_Times_Late As Global.System.Data.DataColumn
        
        Private columnNbr_non_Suff_Funds As Global.System.Data.DataColumn
        
        Private columnDate_Last_Delinquent As Global.System.Data.DataColumn
        
        Private columnSecurity_Deposit As Global.System.Data.DataColumn
        
        Private columnDate_Sec_Deposit As Global.System.Data.DataColumn
        
        Private columnCleaning_Fee As Global.System.Data.DataColumn
        
        Private columnLast_Mo_Deposit As Global.System.Data.DataColumn
        
        Private columnLast_Update As Global.System.Data.DataColumn
        
        Private columnRent_Charge As Global.System.Data.DataColumn
        
        Private columnRent_Due As Global.System.Data.DataColumn
        
        Private columnLate_Rent_Due As Global.System.Data.DataColumn
        
        Private columnPrepaid As Global.System.Data.DataColumn
        
        Private columnOneTime_Charge As Global.System.Data.DataColumn
        
        Private columnOneTime_Due As Global.System.Data.DataColumn
        
        Private columnLate_OneTime As Global.System.Data.DataColumn
        
        Private columnLate_Fee_Charge As Global.System.Data.DataColumn
        
        Private columnLate_Fee_this_Mo As Global.System.Data.DataColumn
        
        Private columnLate_Late_Fee As Global.System.Data.DataColumn
        
        Private columnLate_Date As Global.System.Data.DataColumn
        
        Private columnCAM_DUE As Global.System.Data.DataColumn
        
        Private columnCAM_Charge As Global.System.Data.DataColumn
        
        Private columnLate_Cam_Due As Global.System.Data.DataColumn
        
        Private columnCurrent_Balance As Global.System.Data.DataColumn
        
        Private columnLate_Balance As Global.System.Data.DataColumn
        
        Private columnTaxesDue As Global.System.Data.DataColumn
        
        Private columnLateTaxes As Global.System.Data.DataColumn
        
        Private columnReceived_MTD As Global.System.Data.DataColumn
        
        Private columnYTD_Rent As Global.System.Data.DataColumn
        
        Private columnPrintUnit As Global.System.Data.DataColumn
        
        Private columnLastRentZero As Global.System.Data.DataColumn
        
        Private columnTotalPastDue As Global.System.Data.DataColumn
        
        Private columnNextRentDue As Global.System.Data.DataColumn
        
        Private columnMoveInDate As Global.System.Data.DataColumn
        
        Private columnMoveOutDate As Global.System.Data.DataColumn
        
        Private columnUse_Alternate As Global.System.Data.DataColumn
        
        Private columnLoan_Amount As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnMonths As Global.System.Data.DataColumn
        
        Private columnPmt_Method As Global.System.Data.DataColumn
        
        Private columnOrigination_Date As Global.System.Data.DataColumn
        
        Private columnInterest_Acct As Global.System.Data.DataColumn
        
        Private columnPrincipal_Acct As Global.System.Data.DataColumn
        
        Private columnDD_Enabled As Global.System.Data.DataColumn
        
        Private columnDD_Amount As Global.System.Data.DataColumn
        
        Private columnDD_DateProcessed As Global.System.Data.DataColumn
        
        Private columnDD_Processed As Global.System.Data.DataColumn
        
        Private columnEviction_date As Global.System.Data.DataColumn
        
        Private columnTenant_Occupied As Global.System.Data.DataColumn
        
        Private columnAlert As Global.System.Data.DataColumn
        
        Private columnLoan As Global.System.Data.DataColumn
        
        Private columnLease_ID As Global.System.Data.DataColumn
        
        Private columnLease As Global.System.Data.DataColumn
        
        Private columnPayment_type As Global.System.Data.DataColumn
        
        Private columnDate_Next_Due As Global.System.Data.DataColumn
        
        Private columnGraceDays As Global.System.Data.DataColumn
        
        Private columntaxrate As Global.System.Data.DataColumn
        
        Private columnTaxable As Global.System.Data.DataColumn
        
        Private columnLegacyID As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        Private columnPrintProperty As Global.System.Data.DataColumn
        
        Private columnDate_Last_Charge As Global.System.Data.DataColumn
        
        Private columnNoLateFee As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tenant"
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
        Public ReadOnly Property Property_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_sqftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_sqft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOccType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Business_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusiness_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property First_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirst_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComplementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property First_name2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirst_name2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMI2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Surname2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Complement2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplement2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Zip_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cell_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TINcdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTINcd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soc_Sec_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoc_Sec_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Drivers_LicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrivers_Lic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nbr_Times_LateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNbr_Times_Late
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nbr_non_Suff_FundsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNbr_non_Suff_Funds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date_Last_DelinquentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Last_Delinquent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Security_DepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurity_Deposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date_Sec_DepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Sec_Deposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cleaning_FeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleaning_Fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Last_Mo_DepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Mo_Deposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Last_UpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Update
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rent_ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRent_Charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rent_DueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRent_Due
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Late_Rent_DueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLate_Rent_Due
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrepaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrepaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OneTime_ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOneTime_Charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OneTime_DueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOneTime_Due
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Late_OneTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLate_OneTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Late_Fee_ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLate_Fee_Charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Late_Fee_this_MoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLate_Fee_this_Mo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Late_Late_FeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLate_Late_Fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Late_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLate_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_DUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_DUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAM_ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAM_Charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Late_Cam_DueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLate_Cam_Due
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Balance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Late_BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLate_Balance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxesDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxesDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LateTaxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLateTaxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Received_MTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceived_MTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YTD_RentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYTD_Rent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastRentZeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastRentZero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalPastDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPastDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NextRentDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextRentDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MoveInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoveInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MoveOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoveOutDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Use_AlternateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUse_Alternate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loan_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoan_Amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonthsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonths
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pmt_MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPmt_Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Origination_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigination_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Interest_AcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterest_Acct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Principal_AcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipal_Acct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DD_EnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDD_Enabled
            End Get
        End Property
        
        Public Event TenantRowChanging As TenantRowChangeEventHandler
        
        Public Event TenantRowChanged As TenantRowChangeEventHandler
        
        Public Event TenantRowDeleting As TenantRowChangeEventHandler
        
        Public Event TenantRowDeleted As TenantRowChangeEventHandler
        
    End Class
    
End Class
