'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("_2008dataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAttachments As AttachmentsDataTable
    
    Private tableCheckBook As CheckBookDataTable
    
    Private tableCheckItems As CheckItemsDataTable
    
    Private tableChecks As ChecksDataTable
    
    Private tableGLAccts As GLAcctsDataTable
    
    Private tableMICR As MICRDataTable
    
    Private tableONjournal As ONjournalDataTable
    
    Private tableOtherAccts As OtherAcctsDataTable
    
    Private tableOwner As OwnerDataTable
    
    Private tableProperty As PropertyDataTable
    
    Private tableReceipts As ReceiptsDataTable
    
    Private tableTCharge As TChargeDataTable
    
    Private tableTChecks As TChecksDataTable
    
    Private tableTenant As TenantDataTable
    
    Private tableTrans As TransDataTable
    
    Private tableUnit As UnitDataTable
    
    Private tableUserFields As UserFieldsDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tableVChecks As VChecksDataTable
    
    Private tableVendor As VendorDataTable
    
    Private tableVIOLATIONS As VIOLATIONSDataTable
    
    Private tableWorkOrder As WorkOrderDataTable
    
    Private tableViolationRules As ViolationRulesDataTable
    
    Private tableViolationMaster As ViolationMasterDataTable
    
    Private tableInvoices As InvoicesDataTable
    
    Private tableInvoiceItems As InvoiceItemsDataTable
    
    Private tableLeases As LeasesDataTable
    
    Private tableOwner_Property As Owner_PropertyDataTable
    
    Private tableTenantAlternates As TenantAlternatesDataTable
    
    Private tableReceiptItems As ReceiptItemsDataTable
    
    Private tabledbDefault As dbDefaultDataTable
    
    Private tableInsurance As InsuranceDataTable
    
    Private tableCloses As ClosesDataTable
    
    Private tableVendorYTD As VendorYTDDataTable
    
    Private tableLease_Adjustments As Lease_AdjustmentsDataTable
    
    Private tableReports As ReportsDataTable
    
    Private relationFK_CheckBook_MICR As Global.System.Data.DataRelation
    
    Private relationFK_CheckBook_GLAccts As Global.System.Data.DataRelation
    
    Private relationFK_CheckBook_Property As Global.System.Data.DataRelation
    
    Private relationFK_Owner_Property_Owner As Global.System.Data.DataRelation
    
    Private relationFK_Tenant_TenantAlternates As Global.System.Data.DataRelation
    
    Private relationFK_Property_Owner_Property As Global.System.Data.DataRelation
    
    Private relationTenant_Insurance As Global.System.Data.DataRelation
    
    Private relationOwnerOwner_Property As Global.System.Data.DataRelation
    
    Private relationMICRCheckBook As Global.System.Data.DataRelation
    
    Private relationOwner_Property_Property As Global.System.Data.DataRelation
    
    Private relationOwner_Property_from_Owner As Global.System.Data.DataRelation
    
    Private relationProperty_Insurance As Global.System.Data.DataRelation
    
    Private relationVendor_Insurance As Global.System.Data.DataRelation
    
    Private relationVendor_VendorYTD As Global.System.Data.DataRelation
    
    Private relationReceipts_ReceiptItems As Global.System.Data.DataRelation
    
    Private relationLeasesLease_Adjustments As Global.System.Data.DataRelation
    
    Private relationTenant_Closes As Global.System.Data.DataRelation
    
    Private relationTenant_OtherAccts As Global.System.Data.DataRelation
    
    Private relationFK_Checkbook_Receipts As Global.System.Data.DataRelation
    
    Private relationTenantUserFields As Global.System.Data.DataRelation
    
    Private relationOwnerUserFields As Global.System.Data.DataRelation
    
    Private relationVendorUserFields As Global.System.Data.DataRelation
    
    Private relationInvoicesInvoiceItems As Global.System.Data.DataRelation
    
    Private relationFK_CheckBook_Checks As Global.System.Data.DataRelation
    
    Private relationChecksCheckItems As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Attachments() As AttachmentsDataTable
        Get
            Return Me.tableAttachments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CheckBook() As CheckBookDataTable
        Get
            Return Me.tableCheckBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CheckItems() As CheckItemsDataTable
        Get
            Return Me.tableCheckItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Checks() As ChecksDataTable
        Get
            Return Me.tableChecks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GLAccts() As GLAcctsDataTable
        Get
            Return Me.tableGLAccts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MICR() As MICRDataTable
        Get
            Return Me.tableMICR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ONjournal() As ONjournalDataTable
        Get
            Return Me.tableONjournal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OtherAccts() As OtherAcctsDataTable
        Get
            Return Me.tableOtherAccts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Owner() As OwnerDataTable
        Get
            Return Me.tableOwner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Property() As PropertyDataTable
        Get
            Return Me.tableProperty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Receipts() As ReceiptsDataTable
        Get
            Return Me.tableReceipts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCharge() As TChargeDataTable
        Get
            Return Me.tableTCharge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TChecks() As TChecksDataTable
        Get
            Return Me.tableTChecks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tenant() As TenantDataTable
        Get
            Return Me.tableTenant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Trans() As TransDataTable
        Get
            Return Me.tableTrans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Unit() As UnitDataTable
        Get
            Return Me.tableUnit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserFields() As UserFieldsDataTable
        Get
            Return Me.tableUserFields
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VChecks() As VChecksDataTable
        Get
            Return Me.tableVChecks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vendor() As VendorDataTable
        Get
            Return Me.tableVendor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIOLATIONS() As VIOLATIONSDataTable
        Get
            Return Me.tableVIOLATIONS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WorkOrder() As WorkOrderDataTable
        Get
            Return Me.tableWorkOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ViolationRules() As ViolationRulesDataTable
        Get
            Return Me.tableViolationRules
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ViolationMaster() As ViolationMasterDataTable
        Get
            Return Me.tableViolationMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invoices() As InvoicesDataTable
        Get
            Return Me.tableInvoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvoiceItems() As InvoiceItemsDataTable
        Get
            Return Me.tableInvoiceItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Leases() As LeasesDataTable
        Get
            Return Me.tableLeases
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Owner_Property() As Owner_PropertyDataTable
        Get
            Return Me.tableOwner_Property
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TenantAlternates() As TenantAlternatesDataTable
        Get
            Return Me.tableTenantAlternates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReceiptItems() As ReceiptItemsDataTable
        Get
            Return Me.tableReceiptItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbDefault() As dbDefaultDataTable
        Get
            Return Me.tabledbDefault
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Insurance() As InsuranceDataTable
        Get
            Return Me.tableInsurance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Closes() As ClosesDataTable
        Get
            Return Me.tableCloses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorYTD() As VendorYTDDataTable
        Get
            Return Me.tableVendorYTD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lease_Adjustments() As Lease_AdjustmentsDataTable
        Get
            Return Me.tableLease_Adjustments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reports() As ReportsDataTable
        Get
            Return Me.tableReports
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As _2008dataDataSet = CType(MyBase.Clone,_2008dataDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
