Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Access_ImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Import
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Access_PostingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Posting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Access_TicklersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Ticklers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Access_ReceivablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Receivables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Access_PayablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Payables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Access_WorkOrdersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_WorkOrders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Access_ToolsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccess_Tools
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_CheckbookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Checkbook
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_AccountingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Accounting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_PayablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Payables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_ReceivablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Receivables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_WorkOrdersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_WorkOrders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_PropertyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Property
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_OwnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Owner
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_TenantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Tenant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_VendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Vendor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_ReportsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Reports
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_OptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Options
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_PostingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Posting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_TicklersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Ticklers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Edit_ToolsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdit_Tools
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_AccountingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_Accounting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_CustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_Custom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_AdHocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_AdHoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_FinancialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_Financial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_PayablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_Payables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_PropertiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_Properties
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_ReceivablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_Receivables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_TicklersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_Ticklers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_TenantsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_Tenants
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_VendorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_Vendors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_WorkOrdersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_WorkOrders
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UsersRow
            Get
                Return CType(Me.Rows(index),UsersRow)
            End Get
        End Property
        
        Public Event UsersRowChanging As UsersRowChangeEventHandler
        
        Public Event UsersRowChanged As UsersRowChangeEventHandler
        
        Public Event UsersRowDeleting As UsersRowChangeEventHandler
        
        Public Event UsersRowDeleted As UsersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUsersRow(ByVal row As UsersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUsersRow( _
                    ByVal ID As System.Guid,  _
                    ByVal User_Password As String,  _
                    ByVal UserName As String,  _
                    ByVal ChangePassword As Boolean,  _
                    ByVal Level As Integer,  _
                    ByVal Active As Boolean,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String,  _
                    ByVal Access_Checkbook As Boolean,  _
                    ByVal Access_Property As Boolean,  _
                    ByVal Access_Unit As Boolean,  _
                    ByVal Access_Owner As Boolean,  _
                    ByVal Access_Tenant As Boolean,  _
                    ByVal Access_Vendor As Boolean,  _
                    ByVal Access_Reports As Boolean,  _
                    ByVal Access_Accounting As Boolean,  _
                    ByVal Access_Options As Boolean,  _
                    ByVal Access_Import As Boolean,  _
                    ByVal Access_Posting As Boolean,  _
                    ByVal Access_Ticklers As Boolean,  _
                    ByVal Access_Receivables As Boolean,  _
                    ByVal Access_Payables As Boolean,  _
                    ByVal Access_WorkOrders As Boolean,  _
                    ByVal Access_Tools As Boolean,  _
                    ByVal Edit_Checkbook As Boolean,  _
                    ByVal Edit_Accounting As Boolean,  _
                    ByVal Edit_Payables As Boolean,  _
                    ByVal Edit_Receivables As Boolean,  _
                    ByVal Edit_WorkOrders As Boolean,  _
                    ByVal Edit_Property As Boolean,  _
                    ByVal Edit_Unit As Boolean,  _
                    ByVal Edit_Owner As Boolean,  _
                    ByVal Edit_Tenant As Boolean,  _
                    ByVal Edit_Vendor As Boolean,  _
                    ByVal Edit_Reports As Boolean,  _
                    ByVal Edit_Options As Boolean,  _
                    ByVal Edit_Posting As Boolean,  _
                    ByVal Edit_Ticklers As Boolean,  _
                    ByVal Edit_Tools As Boolean,  _
                    ByVal rpt_Accounting As Boolean,  _
                    ByVal rpt_Custom As Boolean,  _
                    ByVal rpt_AdHoc As Boolean,  _
                    ByVal rpt_Financial As Boolean,  _
                    ByVal rpt_Payables As Boolean,  _
                    ByVal rpt_Properties As Boolean,  _
                    ByVal rpt_Receivables As Boolean,  _
                    ByVal rpt_Ticklers As Boolean,  _
                    ByVal rpt_Tenants As Boolean,  _
                    ByVal rpt_Vendors As Boolean,  _
                    ByVal rpt_WorkOrders As Boolean) As UsersRow
            Dim rowUsersRow As UsersRow = CType(Me.NewRow,UsersRow)
            Dim columnValuesArray() As Object = New Object() {ID, User_Password, UserName, ChangePassword, Level, Active, Date_Update, Updated_by, Access_Checkbook, Access_Property, Access_Unit, Access_Owner, Access_Tenant, Access_Vendor, Access_Reports, Access_Accounting, Access_Options, Access_Import, Access_Posting, Access_Ticklers, Access_Receivables, Access_Payables, Access_WorkOrders, Access_Tools, Edit_Checkbook, Edit_Accounting, Edit_Payables, Edit_Receivables, Edit_WorkOrders, Edit_Property, Edit_Unit, Edit_Owner, Edit_Tenant, Edit_Vendor, Edit_Reports, Edit_Options, Edit_Posting, Edit_Ticklers, Edit_Tools, rpt_Accounting, rpt_Custom, rpt_AdHoc, rpt_Financial, rpt_Payables, rpt_Properties, rpt_Receivables, rpt_Ticklers, rpt_Tenants, rpt_Vendors, rpt_WorkOrders}
            rowUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsersRow)
            Return rowUsersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As UsersRow
            Return CType(Me.Rows.Find(New Object() {ID}),UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsersDataTable = CType(MyBase.Clone,UsersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UsersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnUser_Password = MyBase.Columns("User_Password")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnChangePassword = MyBase.Columns("ChangePassword")
            Me.columnLevel = MyBase.Columns("Level")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
            Me.columnAccess_Checkbook = MyBase.Columns("Access_Checkbook")
            Me.columnAccess_Property = MyBase.Columns("Access_Property")
            Me.columnAccess_Unit = MyBase.Columns("Access_Unit")
            Me.columnAccess_Owner = MyBase.Columns("Access_Owner")
            Me.columnAccess_Tenant = MyBase.Columns("Access_Tenant")
            Me.columnAccess_Vendor = MyBase.Columns("Access_Vendor")
            Me.columnAccess_Reports = MyBase.Columns("Access_Reports")
            Me.columnAccess_Accounting = MyBase.Columns("Access_Accounting")
            Me.columnAccess_Options = MyBase.Columns("Access_Options")
            Me.columnAccess_Import = MyBase.Columns("Access_Import")
            Me.columnAccess_Posting = MyBase.Columns("Access_Posting")
            Me.columnAccess_Ticklers = MyBase.Columns("Access_Ticklers")
            Me.columnAccess_Receivables = MyBase.Columns("Access_Receivables")
            Me.columnAccess_Payables = MyBase.Columns("Access_Payables")
            Me.columnAccess_WorkOrders = MyBase.Columns("Access_WorkOrders")
            Me.columnAccess_Tools = MyBase.Columns("Access_Tools")
            Me.columnEdit_Checkbook = MyBase.Columns("Edit_Checkbook")
            Me.columnEdit_Accounting = MyBase.Columns("Edit_Accounting")
            Me.columnEdit_Payables = MyBase.Columns("Edit_Payables")
            Me.columnEdit_Receivables = MyBase.Columns("Edit_Receivables")
            Me.columnEdit_WorkOrders = MyBase.Columns("Edit_WorkOrders")
            Me.columnEdit_Property = MyBase.Columns("Edit_Property")
            Me.columnEdit_Unit = MyBase.Columns("Edit_Unit")
            Me.columnEdit_Owner = MyBase.Columns("Edit_Owner")
            Me.columnEdit_Tenant = MyBase.Columns("Edit_Tenant")
            Me.columnEdit_Vendor = MyBase.Columns("Edit_Vendor")
            Me.columnEdit_Reports = MyBase.Columns("Edit_Reports")
            Me.columnEdit_Options = MyBase.Columns("Edit_Options")
            Me.columnEdit_Posting = MyBase.Columns("Edit_Posting")
            Me.columnEdit_Ticklers = MyBase.Columns("Edit_Ticklers")
            Me.columnEdit_Tools = MyBase.Columns("Edit_Tools")
            Me.columnrpt_Accounting = MyBase.Columns("rpt_Accounting")
            Me.columnrpt_Custom = MyBase.Columns("rpt_Custom")
            Me.columnrpt_AdHoc = MyBase.Columns("rpt_AdHoc")
            Me.columnrpt_Financial = MyBase.Columns("rpt_Financial")
            Me.columnrpt_Payables = MyBase.Columns("rpt_Payables")
            Me.columnrpt_Properties = MyBase.Columns("rpt_Properties")
            Me.columnrpt_Receivables = MyBase.Columns("rpt_Receivables")
            Me.columnrpt_Ticklers = MyBase.Columns("rpt_Ticklers")
            Me.columnrpt_Tenants = MyBase.Columns("rpt_Tenants")
            Me.columnrpt_Vendors = MyBase.Columns("rpt_Vendors")
            Me.columnrpt_WorkOrders = MyBase.Columns("rpt_WorkOrders")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnUser_Password = New Global.System.Data.DataColumn("User_Password", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Password)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnChangePassword = New Global.System.Data.DataColumn("ChangePassword", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangePassword)
            Me.columnLevel = New Global.System.Data.DataColumn("Level", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.columnAccess_Checkbook = New Global.System.Data.DataColumn("Access_Checkbook", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Checkbook)
            Me.columnAccess_Property = New Global.System.Data.DataColumn("Access_Property", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Property)
            Me.columnAccess_Unit = New Global.System.Data.DataColumn("Access_Unit", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Unit)
            Me.columnAccess_Owner = New Global.System.Data.DataColumn("Access_Owner", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Owner)
            Me.columnAccess_Tenant = New Global.System.Data.DataColumn("Access_Tenant", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Tenant)
            Me.columnAccess_Vendor = New Global.System.Data.DataColumn("Access_Vendor", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Vendor)
            Me.columnAccess_Reports = New Global.System.Data.DataColumn("Access_Reports", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Reports)
            Me.columnAccess_Accounting = New Global.System.Data.DataColumn("Access_Accounting", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Accounting)
            Me.columnAccess_Options = New Global.System.Data.DataColumn("Access_Options", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Options)
            Me.columnAccess_Import = New Global.System.Data.DataColumn("Access_Import", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Import)
            Me.columnAccess_Posting = New Global.System.Data.DataColumn("Access_Posting", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Posting)
            Me.columnAccess_Ticklers = New Global.System.Data.DataColumn("Access_Ticklers", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Ticklers)
            Me.columnAccess_Receivables = New Global.System.Data.DataColumn("Access_Receivables", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Receivables)
            Me.columnAccess_Payables = New Global.System.Data.DataColumn("Access_Payables", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Payables)
            Me.columnAccess_WorkOrders = New Global.System.Data.DataColumn("Access_WorkOrders", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_WorkOrders)
            Me.columnAccess_Tools = New Global.System.Data.DataColumn("Access_Tools", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccess_Tools)
            Me.columnEdit_Checkbook = New Global.System.Data.DataColumn("Edit_Checkbook", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Checkbook)
            Me.columnEdit_Accounting = New Global.System.Data.DataColumn("Edit_Accounting", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Accounting)
            Me.columnEdit_Payables = New Global.System.Data.DataColumn("Edit_Payables", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Payables)
            Me.columnEdit_Receivables = New Global.System.Data.DataColumn("Edit_Receivables", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Receivables)
            Me.columnEdit_WorkOrders = New Global.System.Data.DataColumn("Edit_WorkOrders", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_WorkOrders)
            Me.columnEdit_Property = New Global.System.Data.DataColumn("Edit_Property", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Property)
            Me.columnEdit_Unit = New Global.System.Data.DataColumn("Edit_Unit", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Unit)
            Me.columnEdit_Owner = New Global.System.Data.DataColumn("Edit_Owner", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Owner)
            Me.columnEdit_Tenant = New Global.System.Data.DataColumn("Edit_Tenant", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Tenant)
            Me.columnEdit_Vendor = New Global.System.Data.DataColumn("Edit_Vendor", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Vendor)
            Me.columnEdit_Reports = New Global.System.Data.DataColumn("Edit_Reports", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Reports)
            Me.columnEdit_Options = New Global.System.Data.DataColumn("Edit_Options", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Options)
            Me.columnEdit_Posting = New Global.System.Data.DataColumn("Edit_Posting", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Posting)
            Me.columnEdit_Ticklers = New Global.System.Data.DataColumn("Edit_Ticklers", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Ticklers)
            Me.columnEdit_Tools = New Global.System.Data.DataColumn("Edit_Tools", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit_Tools)
            Me.columnrpt_Accounting = New Global.System.Data.DataColumn("rpt_Accounting", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_Accounting)
            Me.columnrpt_Custom = New Global.System.Data.DataColumn("rpt_Custom", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_Custom)
            Me.columnrpt_AdHoc = New Global.System.Data.DataColumn("rpt_AdHoc", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_AdHoc)
            Me.columnrpt_Financial = New Global.System.Data.DataColumn("rpt_Financial", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_Financial)
            Me.columnrpt_Payables = New Global.System.Data.DataColumn("rpt_Payables", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_Payables)
            Me.columnrpt_Properties = New Global.System.Data.DataColumn("rpt_Properties", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_Properties)
            Me.columnrpt_Receivables = New Global.System.Data.DataColumn("rpt_Receivables", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_Receivables)
            Me.columnrpt_Ticklers = New Global.System.Data.DataColumn("rpt_Ticklers", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_Ticklers)
            Me.columnrpt_Tenants = New Global.System.Data.DataColumn("rpt_Tenants", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_Tenants)
            Me.columnrpt_Vendors = New Global.System.Data.DataColumn("rpt_Vendors", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_Vendors)
            Me.columnrpt_WorkOrders = New Global.System.Data.DataColumn("rpt_WorkOrders", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_WorkOrders)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnUser_Password.MaxLength = 10
            Me.columnUserName.MaxLength = 50
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUsersRow() As UsersRow
            Return CType(Me.NewRow,UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UsersRowChangedEvent) Is Nothing) Then
                RaiseEvent UsersRowChanged(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UsersRowChangingEvent) Is Nothing) Then
                RaiseEvent UsersRowChanging(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UsersRowDeletedEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleted(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UsersRowDeletingEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleting(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUsersRow(ByVal row As UsersRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
