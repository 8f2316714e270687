Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReceiptsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Security_DepNull()
            Me(Me.tableReceipts.Acct_Security_DepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSecurity_DepositNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Security_DepositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSecurity_DepositNull()
            Me(Me.tableReceipts.Security_DepositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax_AmtNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Tax_AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax_AmtNull()
            Me(Me.tableReceipts.Tax_AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAM_ItemsNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.CAM_ItemsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAM_ItemsNull()
            Me(Me.tableReceipts.CAM_ItemsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAM_AmtNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.CAM_AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAM_AmtNull()
            Me(Me.tableReceipts.CAM_AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOther_AmtNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Other_AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOther_AmtNull()
            Me(Me.tableReceipts.Other_AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOther_AccountNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Other_AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOther_AccountNull()
            Me(Me.tableReceipts.Other_AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCash_AccountNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Cash_AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCash_AccountNull()
            Me(Me.tableReceipts.Cash_AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDep_Cash_AccountNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Dep_Cash_AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDep_Cash_AccountNull()
            Me(Me.tableReceipts.Dep_Cash_AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_NbrNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Unit_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_NbrNull()
            Me(Me.tableReceipts.Unit_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReconciledNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.ReconciledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReconciledNull()
            Me(Me.tableReceipts.ReconciledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepositNumberNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.DepositNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepositNumberNull()
            Me(Me.tableReceipts.DepositNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableReceipts.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableReceipts.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableReceipts.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetReceiptItemsRows() As ReceiptItemsRow()
            If (Me.Table.ChildRelations("Receipts_ReceiptItems") Is Nothing) Then
                Return New ReceiptItemsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Receipts_ReceiptItems")),ReceiptItemsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TChargeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCharge As TChargeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCharge = CType(Me.Table,TChargeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Recnum() As Integer
            Get
                Return CType(Me(Me.tableTCharge.RecnumColumn),Integer)
            End Get
            Set
                Me(Me.tableTCharge.RecnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Group_IdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_Id' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Group_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Property_IdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_Id' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Property_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Unit_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_ID' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Unit_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tenant_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Tenant_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenant_ID' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Tenant_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Receipt_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Receipt_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Receipt_ID' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Receipt_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tenant_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Tenant_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenant_Name' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Tenant_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Property_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_Name' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Property_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Unit_nbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_nbr' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Unit_nbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tenant_Other() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Tenant_OtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenant_Other' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Tenant_OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAMID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.CAMIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAMID' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.CAMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Type]() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chg_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Chg_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chg_Date' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Chg_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Check_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_Nbr' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Check_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Check_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_Date' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Check_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSF_Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.NSF_FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSF_Flag' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.NSF_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Payment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.PaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.PaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Charge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.ChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Charge' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.ChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmtApplied() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.AmtAppliedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtApplied' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.AmtAppliedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.PaidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.PaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Post_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Post_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Post_Date' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Post_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.PostStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStatus' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.PostStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cr_Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCharge.Cr_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cr_Account' in table 'TCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCharge.Cr_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableTCharge.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IdNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.Group_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IdNull()
            Me(Me.tableTCharge.Group_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_IdNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.Property_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_IdNull()
            Me(Me.tableTCharge.Property_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_IDNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.Unit_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_IDNull()
            Me(Me.tableTCharge.Unit_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTenant_IDNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.Tenant_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTenant_IDNull()
            Me(Me.tableTCharge.Tenant_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceipt_IDNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.Receipt_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceipt_IDNull()
            Me(Me.tableTCharge.Receipt_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTenant_NameNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.Tenant_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTenant_NameNull()
            Me(Me.tableTCharge.Tenant_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_NameNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.Property_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_NameNull()
            Me(Me.tableTCharge.Property_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_nbrNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.Unit_nbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_nbrNull()
            Me(Me.tableTCharge.Unit_nbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTenant_OtherNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.Tenant_OtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTenant_OtherNull()
            Me(Me.tableTCharge.Tenant_OtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountNull()
            Me(Me.tableTCharge.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAMIDNull() As Boolean
            Return Me.IsNull(Me.tableTCharge.CAMIDColumn)
        End Function
        
    End Class
    
End Class
