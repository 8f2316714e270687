Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "_2008dataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/_2008dataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAttachments = New AttachmentsDataTable()
        MyBase.Tables.Add(Me.tableAttachments)
        Me.tableCheckBook = New CheckBookDataTable()
        MyBase.Tables.Add(Me.tableCheckBook)
        Me.tableCheckItems = New CheckItemsDataTable()
        MyBase.Tables.Add(Me.tableCheckItems)
        Me.tableChecks = New ChecksDataTable()
        MyBase.Tables.Add(Me.tableChecks)
        Me.tableGLAccts = New GLAcctsDataTable()
        MyBase.Tables.Add(Me.tableGLAccts)
        Me.tableMICR = New MICRDataTable()
        MyBase.Tables.Add(Me.tableMICR)
        Me.tableONjournal = New ONjournalDataTable()
        MyBase.Tables.Add(Me.tableONjournal)
        Me.tableOtherAccts = New OtherAcctsDataTable()
        MyBase.Tables.Add(Me.tableOtherAccts)
        Me.tableOwner = New OwnerDataTable()
        MyBase.Tables.Add(Me.tableOwner)
        Me.tableProperty = New PropertyDataTable()
        MyBase.Tables.Add(Me.tableProperty)
        Me.tableReceipts = New ReceiptsDataTable()
        MyBase.Tables.Add(Me.tableReceipts)
        Me.tableTCharge = New TChargeDataTable()
        MyBase.Tables.Add(Me.tableTCharge)
        Me.tableTChecks = New TChecksDataTable()
        MyBase.Tables.Add(Me.tableTChecks)
        Me.tableTenant = New TenantDataTable()
        MyBase.Tables.Add(Me.tableTenant)
        Me.tableTrans = New TransDataTable()
        MyBase.Tables.Add(Me.tableTrans)
        Me.tableUnit = New UnitDataTable()
        MyBase.Tables.Add(Me.tableUnit)
        Me.tableUserFields = New UserFieldsDataTable()
        MyBase.Tables.Add(Me.tableUserFields)
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
        Me.tableVChecks = New VChecksDataTable()
        MyBase.Tables.Add(Me.tableVChecks)
        Me.tableVendor = New VendorDataTable()
        MyBase.Tables.Add(Me.tableVendor)
        Me.tableVIOLATIONS = New VIOLATIONSDataTable()
        MyBase.Tables.Add(Me.tableVIOLATIONS)
        Me.tableWorkOrder = New WorkOrderDataTable()
        MyBase.Tables.Add(Me.tableWorkOrder)
        Me.tableViolationRules = New ViolationRulesDataTable()
        MyBase.Tables.Add(Me.tableViolationRules)
        Me.tableViolationMaster = New ViolationMasterDataTable()
        MyBase.Tables.Add(Me.tableViolationMaster)
        Me.tableInvoices = New InvoicesDataTable()
        MyBase.Tables.Add(Me.tableInvoices)
        Me.tableInvoiceItems = New InvoiceItemsDataTable()
        MyBase.Tables.Add(Me.tableInvoiceItems)
        Me.tableLeases = New LeasesDataTable()
        MyBase.Tables.Add(Me.tableLeases)
        Me.tableOwner_Property = New Owner_PropertyDataTable()
        MyBase.Tables.Add(Me.tableOwner_Property)
        Me.tableTenantAlternates = New TenantAlternatesDataTable()
        MyBase.Tables.Add(Me.tableTenantAlternates)
        Me.tableReceiptItems = New ReceiptItemsDataTable()
        MyBase.Tables.Add(Me.tableReceiptItems)
        Me.tabledbDefault = New dbDefaultDataTable()
        MyBase.Tables.Add(Me.tabledbDefault)
        Me.tableInsurance = New InsuranceDataTable()
        MyBase.Tables.Add(Me.tableInsurance)
        Me.tableCloses = New ClosesDataTable()
        MyBase.Tables.Add(Me.tableCloses)
        Me.tableVendorYTD = New VendorYTDDataTable()
        MyBase.Tables.Add(Me.tableVendorYTD)
        Me.tableLease_Adjustments = New Lease_AdjustmentsDataTable()
        MyBase.Tables.Add(Me.tableLease_Adjustments)
        Me.tableReports = New ReportsDataTable()
        MyBase.Tables.Add(Me.tableReports)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        Dim fkc1 As Global.System.Data.ForeignKeyConstraint
        Dim fkc2 As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CheckBook_GLAccts", New Global.System.Data.DataColumn() {Me.tableCheckBook.IDColumn}, New Global.System.Data.DataColumn() {Me.tableGLAccts.Group_IDColumn})
        Me.tableGLAccts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc1 = New Global.System.Data.ForeignKeyConstraint("FK_CheckBook_MICR", New Global.System.Data.DataColumn() {Me.tableCheckBook.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMICR.Group_IDColumn})
        Me.tableMICR.Constraints.Add(fkc1)
        fkc1.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc1.DeleteRule = Global.System.Data.Rule.Cascade
        fkc1.UpdateRule = Global.System.Data.Rule.Cascade
        fkc2 = New Global.System.Data.ForeignKeyConstraint("FK_Owner_Property_Owner", New Global.System.Data.DataColumn() {Me.tableOwner.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOwner_Property.Owner_IDColumn})
        Me.tableOwner_Property.Constraints.Add(fkc2)
        fkc2.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc2.DeleteRule = Global.System.Data.Rule.Cascade
        fkc2.UpdateRule = Global.System.Data.Rule.Cascade
        Dim fkc3 As Global.System.Data.ForeignKeyConstraint
        fkc3 = New Global.System.Data.ForeignKeyConstraint("FK_CheckBook_Property", New Global.System.Data.DataColumn() {Me.tableCheckBook.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProperty.Group_IdColumn})
        Me.tableProperty.Constraints.Add(fkc3)
        fkc3.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc3.DeleteRule = Global.System.Data.Rule.Cascade
        fkc3.UpdateRule = Global.System.Data.Rule.Cascade
        Dim fkc4 As Global.System.Data.ForeignKeyConstraint
        fkc4 = New Global.System.Data.ForeignKeyConstraint("FK_Property_Owner_Property", New Global.System.Data.DataColumn() {Me.tableProperty.IDColumn, Me.tableProperty.Group_IdColumn}, New Global.System.Data.DataColumn() {Me.tableOwner_Property.Property_IDColumn, Me.tableOwner_Property.Group_IDColumn})
        Me.tableOwner_Property.Constraints.Add(fkc4)
        fkc4.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc4.DeleteRule = Global.System.Data.Rule.Cascade
        fkc4.UpdateRule = Global.System.Data.Rule.Cascade
        Dim fkc5 As Global.System.Data.ForeignKeyConstraint
        fkc5 = New Global.System.Data.ForeignKeyConstraint("FK_Tenant_TenantAlternates", New Global.System.Data.DataColumn() {Me.tableTenant.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTenantAlternates.Tenant_IDColumn})
        Me.tableTenantAlternates.Constraints.Add(fkc5)
        fkc5.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc5.DeleteRule = Global.System.Data.Rule.Cascade
        fkc5.UpdateRule = Global.System.Data.Rule.Cascade
        Dim fkc6 As Global.System.Data.ForeignKeyConstraint
        fkc6 = New Global.System.Data.ForeignKeyConstraint("Tenant_Insurance", New Global.System.Data.DataColumn() {Me.tableTenant.IDColumn}, New Global.System.Data.DataColumn() {Me.tableInsurance.Tenant_IDColumn})
        Me.tableInsurance.Constraints.Add(fkc6)
        fkc6.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc6.DeleteRule = Global.System.Data.Rule.None
        fkc6.UpdateRule = Global.System.Data.Rule.None
        Me.relationFK_CheckBook_MICR = New Global.System.Data.DataRelation("FK_CheckBook_MICR", New Global.System.Data.DataColumn() {Me.tableCheckBook.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMICR.Group_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_CheckBook_MICR)
        Me.relationFK_CheckBook_GLAccts = New Global.System.Data.DataRelation("FK_CheckBook_GLAccts", New Global.System.Data.DataColumn() {Me.tableCheckBook.IDColumn}, New Global.System.Data.DataColumn() {Me.tableGLAccts.Group_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_CheckBook_GLAccts)
        Me.relationFK_CheckBook_Property = New Global.System.Data.DataRelation("FK_CheckBook_Property", New Global.System.Data.DataColumn() {Me.tableCheckBook.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProperty.Group_IdColumn}, false)
        Me.Relations.Add(Me.relationFK_CheckBook_Property)
        Me.relationFK_Owner_Property_Owner = New Global.System.Data.DataRelation("FK_Owner_Property_Owner", New Global.System.Data.DataColumn() {Me.tableOwner_Property.Owner_IDColumn}, New Global.System.Data.DataColumn() {Me.tableOwner.IDColumn}, false)
        Me.Relations.Add(Me.relationFK_Owner_Property_Owner)
        Me.relationFK_Tenant_TenantAlternates = New Global.System.Data.DataRelation("FK_Tenant_TenantAlternates", New Global.System.Data.DataColumn() {Me.tableTenant.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTenantAlternates.Tenant_IDColumn}, false)
        Me.relationFK_Tenant_TenantAlternates.Nested = true
        Me.Relations.Add(Me.relationFK_Tenant_TenantAlternates)
        Me.relationFK_Property_Owner_Property = New Global.System.Data.DataRelation("FK_Property_Owner_Property", New Global.System.Data.DataColumn() {Me.tableProperty.IDColumn, Me.tableProperty.Group_IdColumn}, New Global.System.Data.DataColumn() {Me.tableOwner_Property.Property_IDColumn, Me.tableOwner_Property.Group_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_Property_Owner_Property)
        Me.relationTenant_Insurance = New Global.System.Data.DataRelation("Tenant_Insurance", New Global.System.Data.DataColumn() {Me.tableTenant.IDColumn}, New Global.System.Data.DataColumn() {Me.tableInsurance.Tenant_IDColumn}, false)
        Me.Relations.Add(Me.relationTenant_Insurance)
        Me.relationOwnerOwner_Property = New Global.System.Data.DataRelation("OwnerOwner_Property", New Global.System.Data.DataColumn() {Me.tableOwner.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOwner_Property.Group_IDColumn}, false)
        Me.Relations.Add(Me.relationOwnerOwner_Property)
        Me.relationMICRCheckBook = New Global.System.Data.DataRelation("MICRCheckBook", New Global.System.Data.DataColumn() {Me.tableMICR.Group_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCheckBook.IDColumn}, false)
        Me.Relations.Add(Me.relationMICRCheckBook)
        Me.relationOwner_Property_Property = New Global.System.Data.DataRelation("Owner_Property_Property", New Global.System.Data.DataColumn() {Me.tableOwner_Property.Property_IDColumn}, New Global.System.Data.DataColumn() {Me.tableProperty.IDColumn}, false)
        Me.Relations.Add(Me.relationOwner_Property_Property)
        Me.relationOwner_Property_from_Owner = New Global.System.Data.DataRelation("Owner_Property_from_Owner", New Global.System.Data.DataColumn() {Me.tableOwner.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOwner_Property.Owner_IDColumn}, false)
        Me.Relations.Add(Me.relationOwner_Property_from_Owner)
        Me.relationProperty_Insurance = New Global.System.Data.DataRelation("Property_Insurance", New Global.System.Data.DataColumn() {Me.tableProperty.IDColumn}, New Global.System.Data.DataColumn() {Me.tableInsurance.Property_IDColumn}, false)
        Me.Relations.Add(Me.relationProperty_Insurance)
        Me.relationVendor_Insurance = New Global.System.Data.DataRelation("Vendor_Insurance", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableInsurance.Vendor_IDColumn}, false)
        Me.Relations.Add(Me.relationVendor_Insurance)
        Me.relationVendor_VendorYTD = New Global.System.Data.DataRelation("Vendor_VendorYTD", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorYTD.Vendor_IdColumn}, false)
        Me.Relations.Add(Me.relationVendor_VendorYTD)
        Me.relationReceipts_ReceiptItems = New Global.System.Data.DataRelation("Receipts_ReceiptItems", New Global.System.Data.DataColumn() {Me.tableReceipts.IDColumn}, New Global.System.Data.DataColumn() {Me.tableReceiptItems.Receipt_IDColumn}, false)
        Me.Relations.Add(Me.relationReceipts_ReceiptItems)
        Me.relationLeasesLease_Adjustments = New Global.System.Data.DataRelation("LeasesLease_Adjustments", New Global.System.Data.DataColumn() {Me.tableLeases.IDColumn}, New Global.System.Data.DataColumn() {Me.tableLease_Adjustments.Lease_IDColumn}, false)
        Me.Relations.Add(Me.relationLeasesLease_Adjustments)
        Me.relationTenant_Closes = New Global.System.Data.DataRelation("Tenant_Closes", New Global.System.Data.DataColumn() {Me.tableTenant.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCloses.Tenant_IDColumn}, false)
        Me.Relations.Add(Me.relationTenant_Closes)
        Me.relationTenant_OtherAccts = New Global.System.Data.DataRelation("Tenant_OtherAccts", New Global.System.Data.DataColumn() {Me.tableTenant.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOtherAccts.Tenant_IDColumn}, false)
        Me.Relations.Add(Me.relationTenant_OtherAccts)
        Me.relationFK_Checkbook_Receipts = New Global.System.Data.DataRelation("FK_Checkbook_Receipts", New Global.System.Data.DataColumn() {Me.tableCheckBook.IDColumn}, New Global.System.Data.DataColumn() {Me.tableReceipts.Group_IdColumn}, false)
        Me.Relations.Add(Me.relationFK_Checkbook_Receipts)
        Me.relationTenantUserFields = New Global.System.Data.DataRelation("TenantUserFields", New Global.System.Data.DataColumn() {Me.tableTenant.IDColumn}, New Global.System.Data.DataColumn() {Me.tableUserFields.Tenant_IDColumn}, false)
        Me.Relations.Add(Me.relationTenantUserFields)
        Me.relationOwnerUserFields = New Global.System.Data.DataRelation("OwnerUserFields", New Global.System.Data.DataColumn() {Me.tableOwner.IDColumn}, New Global.System.Data.DataColumn() {Me.tableUserFields.Owner_IDColumn}, false)
        Me.Relations.Add(Me.relationOwnerUserFields)
        Me.relationVendorUserFields = New Global.System.Data.DataRelation("VendorUserFields", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableUserFields.Vendor_IDColumn}, false)
        Me.Relations.Add(Me.relationVendorUserFields)
        Me.relationInvoicesInvoiceItems = New Global.System.Data.DataRelation("InvoicesInvoiceItems", New Global.System.Data.DataColumn() {Me.tableInvoices.IDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceItems.Invoice_IDColumn}, false)
        Me.Relations.Add(Me.relationInvoicesInvoiceItems)
        Me.relationFK_CheckBook_Checks = New Global.System.Data.DataRelation("FK_CheckBook_Checks", New Global.System.Data.DataColumn() {Me.tableCheckBook.IDColumn}, New Global.System.Data.DataColumn() {Me.tableChecks.Group_IdColumn}, false)
        Me.Relations.Add(Me.relationFK_CheckBook_Checks)
        Me.relationChecksCheckItems = New Global.System.Data.DataRelation("ChecksCheckItems", New Global.System.Data.DataColumn() {Me.tableChecks.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCheckItems.Check_IDColumn}, false)
        Me.Relations.Add(Me.relationChecksCheckItems)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAttachments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCheckBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCheckItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeChecks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGLAccts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMICR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeONjournal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOtherAccts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOwner() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_Property() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReceipts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCharge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTChecks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTenant() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTrans() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUnit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUserFields() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVChecks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVendor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIOLATIONS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWorkOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeViolationRules() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeViolationMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInvoices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInvoiceItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLeases() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOwner_Property() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTenantAlternates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReceiptItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbDefault() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInsurance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCloses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVendorYTD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLease_Adjustments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReports() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As _2008dataDataSet = New _2008dataDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AttachmentsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnTenant_ID As Global.System.Data.DataColumn
        
        Private columnProperty_ID As Global.System.Data.DataColumn
        
        Private columnUnit_ID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnFile As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnVendor_id As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Attachments"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AttachmentsRowChanging As AttachmentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AttachmentsRowChanged As AttachmentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AttachmentsRowDeleting As AttachmentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AttachmentsRowDeleted As AttachmentsRowChangeEventHandler
        
    End Class
    
End Class
