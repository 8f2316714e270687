Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VendorYTDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IdNull()
            Me(Me.tableVendorYTD.Group_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendor_IdNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.Vendor_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendor_IdNull()
            Me(Me.tableVendorYTD.Vendor_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalendar_YTD_PmtsNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.Calendar_YTD_PmtsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalendar_YTD_PmtsNull()
            Me(Me.tableVendorYTD.Calendar_YTD_PmtsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiscal_YTD_PmtsNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.Fiscal_YTD_PmtsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiscal_YTD_PmtsNull()
            Me(Me.tableVendorYTD.Fiscal_YTD_PmtsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrevious_FiscalYTDNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.Previous_FiscalYTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrevious_FiscalYTDNull()
            Me(Me.tableVendorYTD.Previous_FiscalYTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrevious_CalendarYTDNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.Previous_CalendarYTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrevious_CalendarYTDNull()
            Me(Me.tableVendorYTD.Previous_CalendarYTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalendar_YearNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.Calendar_YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalendar_YearNull()
            Me(Me.tableVendorYTD.Calendar_YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableVendorYTD.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEFT_AccountNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.EFT_AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEFT_AccountNull()
            Me(Me.tableVendorYTD.EFT_AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendor_AccountNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.Vendor_AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendor_AccountNull()
            Me(Me.tableVendorYTD.Vendor_AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGLAccountNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.GLAccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGLAccountNull()
            Me(Me.tableVendorYTD.GLAccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTermsNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.TermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTermsNull()
            Me(Me.tableVendorYTD.TermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableVendorYTD.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableVendorYTD.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Lease_AdjustmentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableLease_Adjustments As Lease_AdjustmentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLease_Adjustments = CType(Me.Table,Lease_AdjustmentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableLease_Adjustments.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableLease_Adjustments.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lease_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableLease_Adjustments.Lease_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lease_ID' in table 'Lease_Adjustments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLease_Adjustments.Lease_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lease_Adj_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLease_Adjustments.Lease_Adj_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lease_Adj_Date' in table 'Lease_Adjustments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLease_Adjustments.Lease_Adj_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adj_Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLease_Adjustments.Adj_TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adj_Type' in table 'Lease_Adjustments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLease_Adjustments.Adj_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adj_per() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLease_Adjustments.adj_perColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adj_per' in table 'Lease_Adjustments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLease_Adjustments.adj_perColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adj_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLease_Adjustments.adj_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adj_val' in table 'Lease_Adjustments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLease_Adjustments.adj_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLease_Adjustments.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'Lease_Adjustments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLease_Adjustments.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableLease_Adjustments.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'Lease_Adjustments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLease_Adjustments.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adj_Completed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLease_Adjustments.adj_CompletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adj_Completed' in table 'Lease_Adjustments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLease_Adjustments.adj_CompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeasesRow() As LeasesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LeasesLease_Adjustments")),LeasesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LeasesLease_Adjustments"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLease_IDNull() As Boolean
            Return Me.IsNull(Me.tableLease_Adjustments.Lease_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLease_IDNull()
            Me(Me.tableLease_Adjustments.Lease_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLease_Adj_DateNull() As Boolean
            Return Me.IsNull(Me.tableLease_Adjustments.Lease_Adj_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLease_Adj_DateNull()
            Me(Me.tableLease_Adjustments.Lease_Adj_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdj_TypeNull() As Boolean
            Return Me.IsNull(Me.tableLease_Adjustments.Adj_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdj_TypeNull()
            Me(Me.tableLease_Adjustments.Adj_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadj_perNull() As Boolean
            Return Me.IsNull(Me.tableLease_Adjustments.adj_perColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadj_perNull()
            Me(Me.tableLease_Adjustments.adj_perColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadj_valNull() As Boolean
            Return Me.IsNull(Me.tableLease_Adjustments.adj_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadj_valNull()
            Me(Me.tableLease_Adjustments.adj_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableLease_Adjustments.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableLease_Adjustments.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableLease_Adjustments.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableLease_Adjustments.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadj_CompletedNull() As Boolean
            Return Me.IsNull(Me.tableLease_Adjustments.adj_CompletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadj_CompletedNull()
            Me(Me.tableLease_Adjustments.adj_CompletedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ReportsRow
        Inherits Global.System.Data.DataRow
        
        Private tableReports As ReportsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReports = CType(Me.Table,ReportsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableReports.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableReports.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Order]() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReports.OrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Order' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableReports.Group_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_ID' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.Group_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.GroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.ReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportName' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.ReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsrPropSelect1() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.UsrPropSelect1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsrPropSelect1' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.UsrPropSelect1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Properties() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.PropertiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Properties' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.PropertiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSortField() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.cmbSortFieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbSortField' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.cmbSortFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbLimits() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.cmbLimitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbLimits' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.cmbLimitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.cmbFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbFrom' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.cmbFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.cmbToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbTo' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.cmbToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbOpt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.cmbOpt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbOpt1' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.cmbOpt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbOpt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.cmbOpt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbOpt2' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.cmbOpt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbOpt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.cmbOpt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbOpt3' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.cmbOpt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbOpt4() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.cmbOpt4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbOpt4' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.cmbOpt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbOpt5() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.cmbOpt5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbOpt5' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.cmbOpt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TextBox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.TextBox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextBox1' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.TextBox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TextBox2() As String
            Get
                Try 
                    Return CType(Me(Me.tableReports.TextBox2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextBox2' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.TextBox2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReports.dtStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtStart' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.dtStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReports.dtEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtEnd' in table 'Reports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReports.dtEndColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
