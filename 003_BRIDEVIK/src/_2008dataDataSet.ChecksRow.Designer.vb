Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ChecksRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reconciled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChecks.ReconciledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reconciled' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.ReconciledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Item_count() As Short
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Item_countColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item_count' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Item_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cash_Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Cash_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cash_Account' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Cash_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memo() As String
            Get
                Try 
                    Return CType(Me(Me.tableChecks.MemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Memo' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor_Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Vendor_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendor_Account' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Vendor_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Print_Acct_Nbr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Print_Acct_NbrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Print_Acct_Nbr' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Print_Acct_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Invoice_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Invoice_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invoice_Number' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Invoice_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Invoice_ID() As System.Guid
            Get
                Try 
                    Dim __value As Object = Me(Me.tableChecks.Invoice_IDColumn)
                    If (__value Is Nothing) Then
                        Return CType(Nothing,System.Guid)
                    Else
                        Return CType(__value,System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invoice_ID' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Invoice_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WO_Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChecks.WO_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WO_Number' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.WO_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Type]() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChecks.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckBookRow() As CheckBookRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CheckBook_Checks")),CheckBookRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CheckBook_Checks"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IdNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Group_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IdNull()
            Me(Me.tableChecks.Group_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrint_DateNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Print_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrint_DateNull()
            Me(Me.tableChecks.Print_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatusNull() As Boolean
            Return Me.IsNull(Me.tableChecks.PostStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatusNull()
            Me(Me.tableChecks.PostStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPost_dateNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Post_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPost_dateNull()
            Me(Me.tableChecks.Post_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintNull() As Boolean
            Return Me.IsNull(Me.tableChecks.PrintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintNull()
            Me(Me.tableChecks.PrintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostNull() As Boolean
            Return Me.IsNull(Me.tableChecks.PostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostNull()
            Me(Me.tableChecks.PostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSystemPrintNull() As Boolean
            Return Me.IsNull(Me.tableChecks.SystemPrintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSystemPrintNull()
            Me(Me.tableChecks.SystemPrintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQueuedNull() As Boolean
            Return Me.IsNull(Me.tableChecks.QueuedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQueuedNull()
            Me(Me.tableChecks.QueuedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendor_IdNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Vendor_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendor_IdNull()
            Me(Me.tableChecks.Vendor_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntry_DateNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Entry_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntry_DateNull()
            Me(Me.tableChecks.Entry_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheck_NbrNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Check_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheck_NbrNull()
            Me(Me.tableChecks.Check_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheck_AmtNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Check_AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheck_AmtNull()
            Me(Me.tableChecks.Check_AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendor_NameNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Vendor_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendor_NameNull()
            Me(Me.tableChecks.Vendor_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendor_Addr1Null() As Boolean
            Return Me.IsNull(Me.tableChecks.Vendor_Addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendor_Addr1Null()
            Me(Me.tableChecks.Vendor_Addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendor_Addr2Null() As Boolean
            Return Me.IsNull(Me.tableChecks.Vendor_Addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendor_Addr2Null()
            Me(Me.tableChecks.Vendor_Addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendor_CityStateNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Vendor_CityStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendor_CityStateNull()
            Me(Me.tableChecks.Vendor_CityStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendor_ZipNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Vendor_ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendor_ZipNull()
            Me(Me.tableChecks.Vendor_ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDue_DateNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Due_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDue_DateNull()
            Me(Me.tableChecks.Due_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReconciledNull() As Boolean
            Return Me.IsNull(Me.tableChecks.ReconciledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReconciledNull()
            Me(Me.tableChecks.ReconciledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem_countNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Item_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem_countNull()
            Me(Me.tableChecks.Item_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCash_AccountNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Cash_AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCash_AccountNull()
            Me(Me.tableChecks.Cash_AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemoNull() As Boolean
            Return Me.IsNull(Me.tableChecks.MemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemoNull()
            Me(Me.tableChecks.MemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendor_AccountNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Vendor_AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendor_AccountNull()
            Me(Me.tableChecks.Vendor_AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrint_Acct_NbrNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Print_Acct_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrint_Acct_NbrNull()
            Me(Me.tableChecks.Print_Acct_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoice_NumberNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Invoice_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoice_NumberNull()
            Me(Me.tableChecks.Invoice_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoice_IDNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Invoice_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoice_IDNull()
            Me(Me.tableChecks.Invoice_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWO_NumberNull() As Boolean
            Return Me.IsNull(Me.tableChecks.WO_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWO_NumberNull()
            Me(Me.tableChecks.WO_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableChecks.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableChecks.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableChecks.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableChecks.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableChecks.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCheckItemsRows() As CheckItemsRow()
            If (Me.Table.ChildRelations("ChecksCheckItems") Is Nothing) Then
                Return New CheckItemsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ChecksCheckItems")),CheckItemsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GLAcctsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGLAccts As GLAcctsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGLAccts = CType(Me.Table,GLAcctsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_ID() As System.Guid
            Get
                Dim __value As Object = Me(Me.tableGLAccts.Group_IDColumn)
                If (__value Is Nothing) Then
                    Return CType(Nothing,System.Guid)
                Else
                    Return CType(__value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableGLAccts.Group_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_ID() As System.Guid
            Get
                Dim __value As Object = Me(Me.tableGLAccts.Property_IDColumn)
                If (__value Is Nothing) Then
                    Return CType(Nothing,System.Guid)
                Else
                    Return CType(__value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableGLAccts.Property_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParentAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.ParentAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentAccount' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.ParentAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account() As String
            Get
                Return CType(Me(Me.tableGLAccts.AccountColumn),String)
            End Get
            Set
                Me(Me.tableGLAccts.AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Level() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.LevelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Level' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.LevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MTD_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.MTD_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTD_Total' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.MTD_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YTD_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.YTD_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YTD_Total' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.YTD_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiscal_Start_Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Fiscal_Start_BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiscal_Start_Balance' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Fiscal_Start_BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property last_Budget_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.last_Budget_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'last_Budget_Update' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.last_Budget_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_Jan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_JanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_Jan' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_Feb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_FebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_Feb' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_Mar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_MarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_Mar' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_MarColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
