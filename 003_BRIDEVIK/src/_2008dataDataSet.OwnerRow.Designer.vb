Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OwnerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Owner_PropertyRow() As Owner_PropertyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Owner_Property_Owner")),Owner_PropertyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Owner_Property_Owner"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IdNull() As Boolean
            Return Me.IsNull(Me.tableOwner.Group_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IdNull()
            Me(Me.tableOwner.Group_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableOwner.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableOwner.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_1Null() As Boolean
            Return Me.IsNull(Me.tableOwner.Address_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_1Null()
            Me(Me.tableOwner.Address_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_2Null() As Boolean
            Return Me.IsNull(Me.tableOwner.Address_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_2Null()
            Me(Me.tableOwner.Address_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableOwner.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableOwner.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableOwner.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableOwner.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZip_CodeNull() As Boolean
            Return Me.IsNull(Me.tableOwner.Zip_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZip_CodeNull()
            Me(Me.tableOwner.Zip_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone_NbrNull() As Boolean
            Return Me.IsNull(Me.tableOwner.Phone_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone_NbrNull()
            Me(Me.tableOwner.Phone_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerson_to_ContactNull() As Boolean
            Return Me.IsNull(Me.tableOwner.Person_to_ContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerson_to_ContactNull()
            Me(Me.tableOwner.Person_to_ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTINcdNull() As Boolean
            Return Me.IsNull(Me.tableOwner.TINcdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTINcdNull()
            Me(Me.tableOwner.TINcdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoc_Sec_NbrNull() As Boolean
            Return Me.IsNull(Me.tableOwner.Soc_Sec_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoc_Sec_NbrNull()
            Me(Me.tableOwner.Soc_Sec_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_3Null() As Boolean
            Return Me.IsNull(Me.tableOwner.Address_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_3Null()
            Me(Me.tableOwner.Address_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCell_nbrNull() As Boolean
            Return Me.IsNull(Me.tableOwner.Cell_nbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCell_nbrNull()
            Me(Me.tableOwner.Cell_nbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_nbrNull() As Boolean
            Return Me.IsNull(Me.tableOwner.Fax_nbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_nbrNull()
            Me(Me.tableOwner.Fax_nbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableOwner.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableOwner.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractStartNull() As Boolean
            Return Me.IsNull(Me.tableOwner.ContractStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractStartNull()
            Me(Me.tableOwner.ContractStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractEndNull() As Boolean
            Return Me.IsNull(Me.tableOwner.ContractEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractEndNull()
            Me(Me.tableOwner.ContractEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableOwner.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableOwner.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableOwner.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableOwner.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableOwner.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableOwner.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableOwner.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableOwner.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOwner_PropertyRows() As Owner_PropertyRow()
            If (Me.Table.ChildRelations("OwnerOwner_Property") Is Nothing) Then
                Return New Owner_PropertyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("OwnerOwner_Property")),Owner_PropertyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOwner_PropertyRowsByOwner_Property_from_Owner() As Owner_PropertyRow()
            If (Me.Table.ChildRelations("Owner_Property_from_Owner") Is Nothing) Then
                Return New Owner_PropertyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Owner_Property_from_Owner")),Owner_PropertyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetUserFieldsRows() As UserFieldsRow()
            If (Me.Table.ChildRelations("OwnerUserFields") Is Nothing) Then
                Return New UserFieldsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("OwnerUserFields")),UserFieldsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PropertyRow
        Inherits Global.System.Data.DataRow
        
        Private tableProperty As PropertyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProperty = CType(Me.Table,PropertyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableProperty.IDColumn)
                If (value Is Nothing) Then
                    Return CType(Nothing,Global.System.Guid)
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableProperty.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_Id() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableProperty.Group_IdColumn)
                    If (value Is Nothing) Then
                        Return CType(Nothing,Global.System.Guid)
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_Id' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Group_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Property_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_Name' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Property_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Address_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_1' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Address_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Address_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_2' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Address_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Zip_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip_Code' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Zip_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Site_Manager() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Site_ManagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Site_Manager' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Site_ManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Managers_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Managers_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Managers_Phone' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Managers_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoLate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProperty.AutoLateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLate' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.AutoLateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoBill() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProperty.AutoBillColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoBill' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.AutoBillColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Picture1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture1' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Picture1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Picture2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture2' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Picture2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture3() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Picture3Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture3' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Picture3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture4() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Picture4Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture4' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Picture4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture5() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Picture5Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture5' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Picture5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture6() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Picture6Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture6' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Picture6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Property_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_Desc' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Property_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimum_Cash_Bal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Minimum_Cash_BalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimum_Cash_Bal' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Minimum_Cash_BalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number_Units() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Number_UnitsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number_Units' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Number_UnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bldg_Sq_Ft() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Bldg_Sq_FtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bldg_Sq_Ft' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Bldg_Sq_FtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Land_Sq_Ft() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Land_Sq_FtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Land_Sq_Ft' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Land_Sq_FtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Sq_Ft() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Rent_Sq_FtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Sq_Ft' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Rent_Sq_FtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.RangeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.RangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Township() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.TownshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Township' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.TownshipColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
