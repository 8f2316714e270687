Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClosesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tenant_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCloses.Tenant_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenant_ID' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.Tenant_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCloses.Property_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_ID' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.Property_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCloses.Unit_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_ID' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.Unit_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JanuaryClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.JanuaryCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JanuaryClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.JanuaryCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FebruaryClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.FebruaryCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FebruaryClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.FebruaryCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarchClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.MarchCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarchClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.MarchCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AprilClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.AprilCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AprilClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.AprilCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MayClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.MayCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MayClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.MayCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JuneClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.JuneCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JuneClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.JuneCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JulyClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.JulyCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JulyClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.JulyCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AugustClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.AugustCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AugustClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.AugustCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SeptemberClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.SeptemberCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeptemberClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.SeptemberCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OctoberClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.OctoberCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OctoberClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.OctoberCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NovemberClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.NovemberCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NovemberClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.NovemberCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DecemberClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCloses.DecemberCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DecemberClose' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.DecemberCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCloses.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableCloses.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'Closes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCloses.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TenantRow() As TenantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tenant_Closes")),TenantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tenant_Closes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IDNull() As Boolean
            Return Me.IsNull(Me.tableCloses.Group_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IDNull()
            Me(Me.tableCloses.Group_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTenant_IDNull() As Boolean
            Return Me.IsNull(Me.tableCloses.Tenant_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTenant_IDNull()
            Me(Me.tableCloses.Tenant_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_IDNull() As Boolean
            Return Me.IsNull(Me.tableCloses.Property_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_IDNull()
            Me(Me.tableCloses.Property_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_IDNull() As Boolean
            Return Me.IsNull(Me.tableCloses.Unit_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_IDNull()
            Me(Me.tableCloses.Unit_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJanuaryCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.JanuaryCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJanuaryCloseNull()
            Me(Me.tableCloses.JanuaryCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFebruaryCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.FebruaryCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFebruaryCloseNull()
            Me(Me.tableCloses.FebruaryCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarchCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.MarchCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarchCloseNull()
            Me(Me.tableCloses.MarchCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAprilCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.AprilCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAprilCloseNull()
            Me(Me.tableCloses.AprilCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMayCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.MayCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMayCloseNull()
            Me(Me.tableCloses.MayCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJuneCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.JuneCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJuneCloseNull()
            Me(Me.tableCloses.JuneCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJulyCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.JulyCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJulyCloseNull()
            Me(Me.tableCloses.JulyCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAugustCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.AugustCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAugustCloseNull()
            Me(Me.tableCloses.AugustCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeptemberCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.SeptemberCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeptemberCloseNull()
            Me(Me.tableCloses.SeptemberCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOctoberCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.OctoberCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOctoberCloseNull()
            Me(Me.tableCloses.OctoberCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNovemberCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.NovemberCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNovemberCloseNull()
            Me(Me.tableCloses.NovemberCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecemberCloseNull() As Boolean
            Return Me.IsNull(Me.tableCloses.DecemberCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecemberCloseNull()
            Me(Me.tableCloses.DecemberCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableCloses.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableCloses.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableCloses.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableCloses.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VendorYTDRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorYTD As VendorYTDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorYTD = CType(Me.Table,VendorYTDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableVendorYTD.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableVendorYTD.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.Group_IdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_Id' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.Group_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.Vendor_IdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendor_Id' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.Vendor_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calendar_YTD_Pmts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.Calendar_YTD_PmtsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calendar_YTD_Pmts' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.Calendar_YTD_PmtsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiscal_YTD_Pmts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.Fiscal_YTD_PmtsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiscal_YTD_Pmts' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.Fiscal_YTD_PmtsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Previous_FiscalYTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.Previous_FiscalYTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Previous_FiscalYTD' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.Previous_FiscalYTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Previous_CalendarYTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.Previous_CalendarYTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Previous_CalendarYTD' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.Previous_CalendarYTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calendar_Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.Calendar_YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calendar_Year' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.Calendar_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EFT_Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.EFT_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFT_Account' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.EFT_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor_Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.Vendor_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendor_Account' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.Vendor_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GLAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.GLAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLAccount' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.GLAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Terms() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.TermsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terms' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.TermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorYTD.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'VendorYTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorYTD.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendorRow() As VendorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Vendor_VendorYTD")),VendorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Vendor_VendorYTD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IdNull() As Boolean
            Return Me.IsNull(Me.tableVendorYTD.Group_IdColumn)
        End Function
        
    End Class
    
End Class
