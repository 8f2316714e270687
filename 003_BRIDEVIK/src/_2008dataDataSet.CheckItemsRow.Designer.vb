Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CheckItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCheckItems As CheckItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Check_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_ID' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Check_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Item_Number() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Item_NumberColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item_Number' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Item_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cash_Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Cash_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cash_Account' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Cash_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Property_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_Name' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Property_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Unit_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_Nbr' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Unit_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_Id() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Unit_IdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_Id' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Unit_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Property_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_ID' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Property_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WO_Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.WO_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WO_Number' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.WO_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Invoice_Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Invoice_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invoice_Number' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Invoice_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Check_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_Nbr' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Check_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChecksRow() As ChecksRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ChecksCheckItems")),ChecksRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ChecksCheckItems"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IDNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Group_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IDNull()
            Me(Me.tableCheckItems.Group_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheck_IDNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Check_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheck_IDNull()
            Me(Me.tableCheckItems.Check_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem_NumberNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Item_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem_NumberNull()
            Me(Me.tableCheckItems.Item_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountNull()
            Me(Me.tableCheckItems.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmtNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmtNull()
            Me(Me.tableCheckItems.AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableCheckItems.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCash_AccountNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Cash_AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCash_AccountNull()
            Me(Me.tableCheckItems.Cash_AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_NameNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Property_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_NameNull()
            Me(Me.tableCheckItems.Property_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_NbrNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Unit_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_NbrNull()
            Me(Me.tableCheckItems.Unit_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_IdNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Unit_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_IdNull()
            Me(Me.tableCheckItems.Unit_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_IDNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Property_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_IDNull()
            Me(Me.tableCheckItems.Property_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWO_NumberNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.WO_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWO_NumberNull()
            Me(Me.tableCheckItems.WO_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoice_NumberNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Invoice_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoice_NumberNull()
            Me(Me.tableCheckItems.Invoice_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheck_NbrNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Check_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheck_NbrNull()
            Me(Me.tableCheckItems.Check_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableCheckItems.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableCheckItems.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableCheckItems.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ChecksRow
        Inherits Global.System.Data.DataRow
        
        Private tableChecks As ChecksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChecks = CType(Me.Table,ChecksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableChecks.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableChecks.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_Id() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Group_IdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_Id' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Group_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Print_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Print_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Print_Date' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Print_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChecks.PostStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStatus' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.PostStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Post_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Post_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Post_date' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Post_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Print() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChecks.PrintColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Print' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.PrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Post() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChecks.PostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Post' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.PostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SystemPrint() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChecks.SystemPrintColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemPrint' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.SystemPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Queued() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChecks.QueuedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Queued' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.QueuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor_Id() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Vendor_IdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendor_Id' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Vendor_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Entry_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Entry_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entry_Date' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Entry_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Check_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_Nbr' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Check_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check_Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Check_AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_Amt' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Check_AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Vendor_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendor_Name' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Vendor_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor_Addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Vendor_Addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendor_Addr1' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Vendor_Addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor_Addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Vendor_Addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendor_Addr2' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Vendor_Addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor_CityState() As String
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Vendor_CityStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendor_CityState' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Vendor_CityStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor_Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Vendor_ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendor_Zip' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Vendor_ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Due_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableChecks.Due_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Due_Date' in table 'Checks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChecks.Due_DateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
