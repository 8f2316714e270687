Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TenantAlternatesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableTenantAlternates.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableTenantAlternates.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tenant_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Tenant_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenant_ID' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Tenant_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Group_IdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_Id' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Group_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Property_IdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_Id' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Property_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Unit_IdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_Id' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Unit_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Zip_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip_Code' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Zip_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Phone_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone_Nbr' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Phone_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cell_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Cell_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell_Nbr' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Cell_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Fax_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax_Nbr' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Fax_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Relationship() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.RelationshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Relationship' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.RelationshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employment() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.EmploymentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employment' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.EmploymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alternate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.AlternateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alternate' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.AlternateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Make1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Make1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Make1' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Make1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Model1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Model1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Model1' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Model1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Year1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Year1' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Year1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plate1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Plate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plate1' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Plate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Color1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color1' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Color1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Notes1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes1' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Notes1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Notes2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes2' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Notes2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Color2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color2' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Color2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plate2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Plate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plate2' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Plate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Year2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Year2' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Year2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Model2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Model2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Model2' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Model2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Make2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenantAlternates.Make2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Make2' in table 'TenantAlternates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenantAlternates.Make2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TenantRow() As TenantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Tenant_TenantAlternates")),TenantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Tenant_TenantAlternates"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTenant_IDNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Tenant_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTenant_IDNull()
            Me(Me.tableTenantAlternates.Tenant_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IdNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Group_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IdNull()
            Me(Me.tableTenantAlternates.Group_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_IdNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Property_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_IdNull()
            Me(Me.tableTenantAlternates.Property_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_IdNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Unit_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_IdNull()
            Me(Me.tableTenantAlternates.Unit_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableTenantAlternates.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableTenantAlternates.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableTenantAlternates.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tableTenantAlternates.Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableTenantAlternates.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableTenantAlternates.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZip_CodeNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Zip_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZip_CodeNull()
            Me(Me.tableTenantAlternates.Zip_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone_NbrNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Phone_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone_NbrNull()
            Me(Me.tableTenantAlternates.Phone_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCell_NbrNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Cell_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCell_NbrNull()
            Me(Me.tableTenantAlternates.Cell_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_NbrNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Fax_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_NbrNull()
            Me(Me.tableTenantAlternates.Fax_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableTenantAlternates.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelationshipNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.RelationshipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelationshipNull()
            Me(Me.tableTenantAlternates.RelationshipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.EndDateColumn)
        End Function
        
    End Class
    
End Class
