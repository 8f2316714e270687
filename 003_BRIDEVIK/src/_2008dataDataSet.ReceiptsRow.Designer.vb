Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ReceiptsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReceipts = CType(Me.Table,ReceiptsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableReceipts.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableReceipts.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Group_IdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_Id' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Group_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Property_IdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_Id' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Property_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tenant_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Tenant_IdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenant_Id' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Tenant_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Unit_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_ID' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Unit_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Property_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_Name' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Property_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tenant_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Tenant_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenant_Name' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Tenant_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Check_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_Nbr' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Check_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.PostStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStatus' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.PostStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PmtType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.PmtTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PmtType' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.PmtTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Entry_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Entry_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entry_Date' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Entry_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.PostDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostDate' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.PostDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check_Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Check_AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_Amt' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Check_AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Last_Mo_Dep() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Acct_Last_Mo_DepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Last_Mo_Dep' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Acct_Last_Mo_DepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_Mo_Deposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Last_Mo_DepositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last_Mo_Deposit' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Last_Mo_DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Cleaning_Dep() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Acct_Cleaning_DepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Cleaning_Dep' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Acct_Cleaning_DepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cleaning_Deposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Cleaning_DepositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cleaning_Deposit' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Cleaning_DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Security_Dep() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Acct_Security_DepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Security_Dep' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Acct_Security_DepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Security_Deposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Security_DepositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Security_Deposit' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Security_DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax_Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Tax_AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax_Amt' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Tax_AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAM_Items() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.CAM_ItemsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM_Items' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.CAM_ItemsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAM_Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.CAM_AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM_Amt' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.CAM_AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other_Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Other_AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other_Amt' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Other_AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other_Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Other_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other_Account' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Other_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cash_Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Cash_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cash_Account' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Cash_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dep_Cash_Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Dep_Cash_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dep_Cash_Account' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Dep_Cash_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Unit_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_Nbr' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Unit_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reconciled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.ReconciledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reconciled' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.ReconciledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepositNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.DepositNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositNumber' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.DepositNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceipts.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'Receipts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceipts.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckBookRow() As CheckBookRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Checkbook_Receipts")),CheckBookRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Checkbook_Receipts"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IdNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Group_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IdNull()
            Me(Me.tableReceipts.Group_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_IdNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Property_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_IdNull()
            Me(Me.tableReceipts.Property_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTenant_IdNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Tenant_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTenant_IdNull()
            Me(Me.tableReceipts.Tenant_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_IDNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Unit_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_IDNull()
            Me(Me.tableReceipts.Unit_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_NameNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Property_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_NameNull()
            Me(Me.tableReceipts.Property_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTenant_NameNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Tenant_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTenant_NameNull()
            Me(Me.tableReceipts.Tenant_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableReceipts.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheck_NbrNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Check_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheck_NbrNull()
            Me(Me.tableReceipts.Check_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatusNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.PostStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatusNull()
            Me(Me.tableReceipts.PostStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableReceipts.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPmtTypeNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.PmtTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPmtTypeNull()
            Me(Me.tableReceipts.PmtTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntry_DateNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Entry_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntry_DateNull()
            Me(Me.tableReceipts.Entry_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostDateNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.PostDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostDateNull()
            Me(Me.tableReceipts.PostDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheck_AmtNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Check_AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheck_AmtNull()
            Me(Me.tableReceipts.Check_AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Last_Mo_DepNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Acct_Last_Mo_DepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Last_Mo_DepNull()
            Me(Me.tableReceipts.Acct_Last_Mo_DepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLast_Mo_DepositNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Last_Mo_DepositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLast_Mo_DepositNull()
            Me(Me.tableReceipts.Last_Mo_DepositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Cleaning_DepNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Acct_Cleaning_DepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Cleaning_DepNull()
            Me(Me.tableReceipts.Acct_Cleaning_DepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCleaning_DepositNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Cleaning_DepositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCleaning_DepositNull()
            Me(Me.tableReceipts.Cleaning_DepositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Security_DepNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Acct_Security_DepColumn)
        End Function
        
    End Class
    
End Class
