Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Attachments")) Is Nothing) Then
                MyBase.Tables.Add(New AttachmentsDataTable(ds.Tables("Attachments")))
            End If
            If (Not (ds.Tables("CheckBook")) Is Nothing) Then
                MyBase.Tables.Add(New CheckBookDataTable(ds.Tables("CheckBook")))
            End If
            If (Not (ds.Tables("CheckItems")) Is Nothing) Then
                MyBase.Tables.Add(New CheckItemsDataTable(ds.Tables("CheckItems")))
            End If
            If (Not (ds.Tables("Checks")) Is Nothing) Then
                MyBase.Tables.Add(New ChecksDataTable(ds.Tables("Checks")))
            End If
            If (Not (ds.Tables("GLAccts")) Is Nothing) Then
                MyBase.Tables.Add(New GLAcctsDataTable(ds.Tables("GLAccts")))
            End If
            If (Not (ds.Tables("MICR")) Is Nothing) Then
                MyBase.Tables.Add(New MICRDataTable(ds.Tables("MICR")))
            End If
            If (Not (ds.Tables("ONjournal")) Is Nothing) Then
                MyBase.Tables.Add(New ONjournalDataTable(ds.Tables("ONjournal")))
            End If
            If (Not (ds.Tables("OtherAccts")) Is Nothing) Then
                MyBase.Tables.Add(New OtherAcctsDataTable(ds.Tables("OtherAccts")))
            End If
            If (Not (ds.Tables("Owner")) Is Nothing) Then
                MyBase.Tables.Add(New OwnerDataTable(ds.Tables("Owner")))
            End If
            If (Not (ds.Tables("Property")) Is Nothing) Then
                MyBase.Tables.Add(New PropertyDataTable(ds.Tables("Property")))
            End If
            If (Not (ds.Tables("Receipts")) Is Nothing) Then
                MyBase.Tables.Add(New ReceiptsDataTable(ds.Tables("Receipts")))
            End If
            If (Not (ds.Tables("TCharge")) Is Nothing) Then
                MyBase.Tables.Add(New TChargeDataTable(ds.Tables("TCharge")))
            End If
            If (Not (ds.Tables("TChecks")) Is Nothing) Then
                MyBase.Tables.Add(New TChecksDataTable(ds.Tables("TChecks")))
            End If
            If (Not (ds.Tables("Tenant")) Is Nothing) Then
                MyBase.Tables.Add(New TenantDataTable(ds.Tables("Tenant")))
            End If
            If (Not (ds.Tables("Trans")) Is Nothing) Then
                MyBase.Tables.Add(New TransDataTable(ds.Tables("Trans")))
            End If
            If (Not (ds.Tables("Unit")) Is Nothing) Then
                MyBase.Tables.Add(New UnitDataTable(ds.Tables("Unit")))
            End If
            If (Not (ds.Tables("UserFields")) Is Nothing) Then
                MyBase.Tables.Add(New UserFieldsDataTable(ds.Tables("UserFields")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("VChecks")) Is Nothing) Then
                MyBase.Tables.Add(New VChecksDataTable(ds.Tables("VChecks")))
            End If
            If (Not (ds.Tables("Vendor")) Is Nothing) Then
                MyBase.Tables.Add(New VendorDataTable(ds.Tables("Vendor")))
            End If
            If (Not (ds.Tables("VIOLATIONS")) Is Nothing) Then
                MyBase.Tables.Add(New VIOLATIONSDataTable(ds.Tables("VIOLATIONS")))
            End If
            If (Not (ds.Tables("WorkOrder")) Is Nothing) Then
                MyBase.Tables.Add(New WorkOrderDataTable(ds.Tables("WorkOrder")))
            End If
            If (Not (ds.Tables("ViolationRules")) Is Nothing) Then
                MyBase.Tables.Add(New ViolationRulesDataTable(ds.Tables("ViolationRules")))
            End If
            If (Not (ds.Tables("ViolationMaster")) Is Nothing) Then
                MyBase.Tables.Add(New ViolationMasterDataTable(ds.Tables("ViolationMaster")))
            End If
            If (Not (ds.Tables("Invoices")) Is Nothing) Then
                MyBase.Tables.Add(New InvoicesDataTable(ds.Tables("Invoices")))
            End If
            If (Not (ds.Tables("InvoiceItems")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceItemsDataTable(ds.Tables("InvoiceItems")))
            End If
            If (Not (ds.Tables("Leases")) Is Nothing) Then
                MyBase.Tables.Add(New LeasesDataTable(ds.Tables("Leases")))
            End If
            If (Not (ds.Tables("Owner_Property")) Is Nothing) Then
                MyBase.Tables.Add(New Owner_PropertyDataTable(ds.Tables("Owner_Property")))
            End If
            If (Not (ds.Tables("TenantAlternates")) Is Nothing) Then
                MyBase.Tables.Add(New TenantAlternatesDataTable(ds.Tables("TenantAlternates")))
            End If
            If (Not (ds.Tables("ReceiptItems")) Is Nothing) Then
                MyBase.Tables.Add(New ReceiptItemsDataTable(ds.Tables("ReceiptItems")))
            End If
            If (Not (ds.Tables("dbDefault")) Is Nothing) Then
                MyBase.Tables.Add(New dbDefaultDataTable(ds.Tables("dbDefault")))
            End If
            If (Not (ds.Tables("Insurance")) Is Nothing) Then
                MyBase.Tables.Add(New InsuranceDataTable(ds.Tables("Insurance")))
            End If
            If (Not (ds.Tables("Closes")) Is Nothing) Then
                MyBase.Tables.Add(New ClosesDataTable(ds.Tables("Closes")))
            End If
            If (Not (ds.Tables("VendorYTD")) Is Nothing) Then
                MyBase.Tables.Add(New VendorYTDDataTable(ds.Tables("VendorYTD")))
            End If
            If (Not (ds.Tables("Lease_Adjustments")) Is Nothing) Then
                MyBase.Tables.Add(New Lease_AdjustmentsDataTable(ds.Tables("Lease_Adjustments")))
            End If
            If (Not (ds.Tables("Reports")) Is Nothing) Then
                MyBase.Tables.Add(New ReportsDataTable(ds.Tables("Reports")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableAttachments = CType((MyBase.Tables("Attachments")),AttachmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttachments) Is Nothing) Then
                Me.tableAttachments.InitVars
            End If
        End If
        Me.tableCheckBook = CType((MyBase.Tables("CheckBook")),CheckBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckBook) Is Nothing) Then
                Me.tableCheckBook.InitVars
            End If
        End If
        Me.tableCheckItems = CType((MyBase.Tables("CheckItems")),CheckItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckItems) Is Nothing) Then
                Me.tableCheckItems.InitVars
            End If
        End If
        Me.tableChecks = CType((MyBase.Tables("Checks")),ChecksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChecks) Is Nothing) Then
                Me.tableChecks.InitVars
            End If
        End If
        Me.tableGLAccts = CType((MyBase.Tables("GLAccts")),GLAcctsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLAccts) Is Nothing) Then
                Me.tableGLAccts.InitVars
            End If
        End If
        Me.tableMICR = CType((MyBase.Tables("MICR")),MICRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMICR) Is Nothing) Then
                Me.tableMICR.InitVars
            End If
        End If
        Me.tableONjournal = CType((MyBase.Tables("ONjournal")),ONjournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableONjournal) Is Nothing) Then
                Me.tableONjournal.InitVars
            End If
        End If
        Me.tableOtherAccts = CType((MyBase.Tables("OtherAccts")),OtherAcctsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOtherAccts) Is Nothing) Then
                Me.tableOtherAccts.InitVars
            End If
        End If
        Me.tableOwner = CType((MyBase.Tables("Owner")),OwnerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOwner) Is Nothing) Then
                Me.tableOwner.InitVars
            End If
        End If
        Me.tableProperty = CType((MyBase.Tables("Property")),PropertyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProperty) Is Nothing) Then
                Me.tableProperty.InitVars
            End If
        End If
        Me.tableReceipts = CType((MyBase.Tables("Receipts")),ReceiptsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReceipts) Is Nothing) Then
                Me.tableReceipts.InitVars
            End If
        End If
        Me.tableTCharge = CType((MyBase.Tables("TCharge")),TChargeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCharge) Is Nothing) Then
                Me.tableTCharge.InitVars
            End If
        End If
        Me.tableTChecks = CType((MyBase.Tables("TChecks")),TChecksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTChecks) Is Nothing) Then
                Me.tableTChecks.InitVars
            End If
        End If
        Me.tableTenant = CType((MyBase.Tables("Tenant")),TenantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTenant) Is Nothing) Then
                Me.tableTenant.InitVars
            End If
        End If
        Me.tableTrans = CType((MyBase.Tables("Trans")),TransDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrans) Is Nothing) Then
                Me.tableTrans.InitVars
            End If
        End If
        Me.tableUnit = CType((MyBase.Tables("Unit")),UnitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnit) Is Nothing) Then
                Me.tableUnit.InitVars
            End If
        End If
        Me.tableUserFields = CType((MyBase.Tables("UserFields")),UserFieldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserFields) Is Nothing) Then
                Me.tableUserFields.InitVars
            End If
        End If
        Me.tableUsers = CType((MyBase.Tables("Users")),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableVChecks = CType((MyBase.Tables("VChecks")),VChecksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVChecks) Is Nothing) Then
                Me.tableVChecks.InitVars
            End If
        End If
        Me.tableVendor = CType((MyBase.Tables("Vendor")),VendorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVendor) Is Nothing) Then
                Me.tableVendor.InitVars
            End If
        End If
        Me.tableVIOLATIONS = CType((MyBase.Tables("VIOLATIONS")),VIOLATIONSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIOLATIONS) Is Nothing) Then
                Me.tableVIOLATIONS.InitVars
            End If
        End If
        Me.tableWorkOrder = CType((MyBase.Tables("WorkOrder")),WorkOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWorkOrder) Is Nothing) Then
                Me.tableWorkOrder.InitVars
            End If
        End If
        Me.tableViolationRules = CType((MyBase.Tables("ViolationRules")),ViolationRulesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViolationRules) Is Nothing) Then
                Me.tableViolationRules.InitVars
            End If
        End If
        Me.tableViolationMaster = CType((MyBase.Tables("ViolationMaster")),ViolationMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViolationMaster) Is Nothing) Then
                Me.tableViolationMaster.InitVars
            End If
        End If
        Me.tableInvoices = CType((MyBase.Tables("Invoices")),InvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoices) Is Nothing) Then
                Me.tableInvoices.InitVars
            End If
        End If
        Me.tableInvoiceItems = CType((MyBase.Tables("InvoiceItems")),InvoiceItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceItems) Is Nothing) Then
                Me.tableInvoiceItems.InitVars
            End If
        End If
        Me.tableLeases = CType((MyBase.Tables("Leases")),LeasesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLeases) Is Nothing) Then
                Me.tableLeases.InitVars
            End If
        End If
        Me.tableOwner_Property = CType((MyBase.Tables("Owner_Property")),Owner_PropertyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOwner_Property) Is Nothing) Then
                Me.tableOwner_Property.InitVars
            End If
        End If
        Me.tableTenantAlternates = CType((MyBase.Tables("TenantAlternates")),TenantAlternatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTenantAlternates) Is Nothing) Then
                Me.tableTenantAlternates.InitVars
            End If
        End If
        Me.tableReceiptItems = CType((MyBase.Tables("ReceiptItems")),ReceiptItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReceiptItems) Is Nothing) Then
                Me.tableReceiptItems.InitVars
            End If
        End If
        Me.tabledbDefault = CType((MyBase.Tables("dbDefault")),dbDefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbDefault) Is Nothing) Then
                Me.tabledbDefault.InitVars
            End If
        End If
        Me.tableInsurance = CType((MyBase.Tables("Insurance")),InsuranceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInsurance) Is Nothing) Then
                Me.tableInsurance.InitVars
            End If
        End If
        Me.tableCloses = CType((MyBase.Tables("Closes")),ClosesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCloses) Is Nothing) Then
                Me.tableCloses.InitVars
            End If
        End If
        Me.tableVendorYTD = CType((MyBase.Tables("VendorYTD")),VendorYTDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVendorYTD) Is Nothing) Then
                Me.tableVendorYTD.InitVars
            End If
        End If
        Me.tableLease_Adjustments = CType((MyBase.Tables("Lease_Adjustments")),Lease_AdjustmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLease_Adjustments) Is Nothing) Then
                Me.tableLease_Adjustments.InitVars
            End If
        End If
        Me.tableReports = CType((MyBase.Tables("Reports")),ReportsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReports) Is Nothing) Then
                Me.tableReports.InitVars
            End If
        End If
        Me.relationFK_CheckBook_MICR = Me.Relations("FK_CheckBook_MICR")
        Me.relationFK_CheckBook_GLAccts = Me.Relations("FK_CheckBook_GLAccts")
        Me.relationFK_CheckBook_Property = Me.Relations("FK_CheckBook_Property")
        Me.relationFK_Owner_Property_Owner = Me.Relations("FK_Owner_Property_Owner")
        Me.relationFK_Tenant_TenantAlternates = Me.Relations("FK_Tenant_TenantAlternates")
        Me.relationFK_Property_Owner_Property = Me.Relations("FK_Property_Owner_Property")
        Me.relationTenant_Insurance = Me.Relations("Tenant_Insurance")
        Me.relationOwnerOwner_Property = Me.Relations("OwnerOwner_Property")
        Me.relationMICRCheckBook = Me.Relations("MICRCheckBook")
        Me.relationOwner_Property_Property = Me.Relations("Owner_Property_Property")
        Me.relationOwner_Property_from_Owner = Me.Relations("Owner_Property_from_Owner")
        Me.relationProperty_Insurance = Me.Relations("Property_Insurance")
        Me.relationVendor_Insurance = Me.Relations("Vendor_Insurance")
        Me.relationVendor_VendorYTD = Me.Relations("Vendor_VendorYTD")
        Me.relationReceipts_ReceiptItems = Me.Relations("Receipts_ReceiptItems")
        Me.relationLeasesLease_Adjustments = Me.Relations("LeasesLease_Adjustments")
        Me.relationTenant_Closes = Me.Relations("Tenant_Closes")
        Me.relationTenant_OtherAccts = Me.Relations("Tenant_OtherAccts")
        Me.relationFK_Checkbook_Receipts = Me.Relations("FK_Checkbook_Receipts")
        Me.relationTenantUserFields = Me.Relations("TenantUserFields")
        Me.relationOwnerUserFields = Me.Relations("OwnerUserFields")
        Me.relationVendorUserFields = Me.Relations("VendorUserFields")
        Me.relationInvoicesInvoiceItems = Me.Relations("InvoicesInvoiceItems")
        Me.relationFK_CheckBook_Checks = Me.Relations("FK_CheckBook_Checks")
        Me.relationChecksCheckItems = Me.Relations("ChecksCheckItems")
    End Sub
    
End Class
