Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceItemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmount_PaidNull()
            Me(Me.tableInvoiceItems.Amount_PaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountNull()
            Me(Me.tableInvoiceItems.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableInvoiceItems.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableInvoiceItems.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LeasesRow
        Inherits Global.System.Data.DataRow
        
        Private tableLeases As LeasesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLeases = CType(Me.Table,LeasesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableLeases.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableLeases.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lease_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableLeases.Lease_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lease_Name' in table 'Leases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeases.Lease_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableLeases.Group_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_ID' in table 'Leases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeases.Group_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableLeases.Unit_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_ID' in table 'Leases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeases.Unit_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableLeases.Property_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_ID' in table 'Leases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeases.Property_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lease_Expir_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLeases.Lease_Expir_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lease_Expir_Date' in table 'Leases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeases.Lease_Expir_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lease_Start_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLeases.Lease_Start_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lease_Start_Date' in table 'Leases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeases.Lease_Start_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verbiage() As String
            Get
                Try 
                    Return CType(Me(Me.tableLeases.VerbiageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Verbiage' in table 'Leases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeases.VerbiageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Terms() As String
            Get
                Try 
                    Return CType(Me(Me.tableLeases.TermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terms' in table 'Leases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeases.TermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Attachment() As String
            Get
                Try 
                    Return CType(Me(Me.tableLeases.AttachmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Attachment' in table 'Leases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeases.AttachmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLeases.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'Leases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeases.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableLeases.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'Leases' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeases.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLease_NameNull() As Boolean
            Return Me.IsNull(Me.tableLeases.Lease_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLease_NameNull()
            Me(Me.tableLeases.Lease_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IDNull() As Boolean
            Return Me.IsNull(Me.tableLeases.Group_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IDNull()
            Me(Me.tableLeases.Group_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_IDNull() As Boolean
            Return Me.IsNull(Me.tableLeases.Unit_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_IDNull()
            Me(Me.tableLeases.Unit_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_IDNull() As Boolean
            Return Me.IsNull(Me.tableLeases.Property_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_IDNull()
            Me(Me.tableLeases.Property_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLease_Expir_DateNull() As Boolean
            Return Me.IsNull(Me.tableLeases.Lease_Expir_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLease_Expir_DateNull()
            Me(Me.tableLeases.Lease_Expir_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLease_Start_DateNull() As Boolean
            Return Me.IsNull(Me.tableLeases.Lease_Start_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLease_Start_DateNull()
            Me(Me.tableLeases.Lease_Start_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVerbiageNull() As Boolean
            Return Me.IsNull(Me.tableLeases.VerbiageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVerbiageNull()
            Me(Me.tableLeases.VerbiageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTermsNull() As Boolean
            Return Me.IsNull(Me.tableLeases.TermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTermsNull()
            Me(Me.tableLeases.TermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttachmentNull() As Boolean
            Return Me.IsNull(Me.tableLeases.AttachmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttachmentNull()
            Me(Me.tableLeases.AttachmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableLeases.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableLeases.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableLeases.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableLeases.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLease_AdjustmentsRows() As Lease_AdjustmentsRow()
            If (Me.Table.ChildRelations("LeasesLease_Adjustments") Is Nothing) Then
                Return New Lease_AdjustmentsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LeasesLease_Adjustments")),Lease_AdjustmentsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Owner_PropertyRow
        Inherits Global.System.Data.DataRow
        
        Private tableOwner_Property As Owner_PropertyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOwner_Property = CType(Me.Table,Owner_PropertyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableOwner_Property.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableOwner_Property.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableOwner_Property.Group_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_ID' in table 'Owner_Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner_Property.Group_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableOwner_Property.Property_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_ID' in table 'Owner_Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner_Property.Property_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Owner_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableOwner_Property.Owner_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Owner_ID' in table 'Owner_Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner_Property.Owner_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interest_in_Property() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOwner_Property.Interest_in_PropertyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interest_in_Property' in table 'Owner_Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner_Property.Interest_in_PropertyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Rent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOwner_Property.Total_RentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Rent' in table 'Owner_Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner_Property.Total_RentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner_Property.Property_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_Name' in table 'Owner_Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner_Property.Property_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Owner_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner_Property.Owner_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Owner_Name' in table 'Owner_Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner_Property.Owner_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner_Property.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'Owner_Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner_Property.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Role() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOwner_Property.RoleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Role' in table 'Owner_Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner_Property.RoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOwner_Property.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'Owner_Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner_Property.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner_Property.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'Owner_Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner_Property.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PropertyRowParent() As PropertyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Property_Owner_Property")),PropertyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Property_Owner_Property"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnerRow() As OwnerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("OwnerOwner_Property")),OwnerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("OwnerOwner_Property"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnerRowByOwner_Property_from_Owner() As OwnerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Owner_Property_from_Owner")),OwnerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Owner_Property_from_Owner"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IDNull() As Boolean
            Return Me.IsNull(Me.tableOwner_Property.Group_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IDNull()
            Me(Me.tableOwner_Property.Group_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_IDNull() As Boolean
            Return Me.IsNull(Me.tableOwner_Property.Property_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_IDNull()
            Me(Me.tableOwner_Property.Property_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwner_IDNull() As Boolean
            Return Me.IsNull(Me.tableOwner_Property.Owner_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwner_IDNull()
            Me(Me.tableOwner_Property.Owner_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInterest_in_PropertyNull() As Boolean
            Return Me.IsNull(Me.tableOwner_Property.Interest_in_PropertyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInterest_in_PropertyNull()
            Me(Me.tableOwner_Property.Interest_in_PropertyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_RentNull() As Boolean
            Return Me.IsNull(Me.tableOwner_Property.Total_RentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_RentNull()
            Me(Me.tableOwner_Property.Total_RentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_NameNull() As Boolean
            Return Me.IsNull(Me.tableOwner_Property.Property_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_NameNull()
            Me(Me.tableOwner_Property.Property_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwner_NameNull() As Boolean
            Return Me.IsNull(Me.tableOwner_Property.Owner_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwner_NameNull()
            Me(Me.tableOwner_Property.Owner_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableOwner_Property.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableOwner_Property.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoleNull() As Boolean
            Return Me.IsNull(Me.tableOwner_Property.RoleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoleNull()
            Me(Me.tableOwner_Property.RoleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableOwner_Property.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableOwner_Property.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableOwner_Property.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableOwner_Property.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOwnerRows() As OwnerRow()
            If (Me.Table.ChildRelations("FK_Owner_Property_Owner") Is Nothing) Then
                Return New OwnerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Owner_Property_Owner")),OwnerRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPropertyRows() As PropertyRow()
            If (Me.Table.ChildRelations("Owner_Property_Property") Is Nothing) Then
                Return New PropertyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Owner_Property_Property")),PropertyRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TenantAlternatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableTenantAlternates As TenantAlternatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTenantAlternates = CType(Me.Table,TenantAlternatesDataTable)
        End Sub
        
    End Class
    
End Class
