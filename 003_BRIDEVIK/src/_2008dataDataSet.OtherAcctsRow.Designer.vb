Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OtherAcctsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAM_DUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.CAM_DUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM_DUE' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.CAM_DUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAM_Charge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.CAM_ChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM_Charge' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.CAM_ChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAM_PastDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.CAM_PastDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM_PastDue' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.CAM_PastDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AmountRCVD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.AmountRCVDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountRCVD' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.AmountRCVDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.CAMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.CAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Management() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.ManagementColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Management' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.ManagementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Statements() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.StatementsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statements' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.StatementsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Balance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.BalanceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PrepaidAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableOtherAccts.PrepaidAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrepaidAccount' in table 'OtherAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOtherAccts.PrepaidAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TenantRow() As TenantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tenant_OtherAccts")),TenantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tenant_OtherAccts"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGroup_IdNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.Group_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGroup_IdNull()
            Me(Me.tableOtherAccts.Group_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProperty_IdNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.Property_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProperty_IdNull()
            Me(Me.tableOtherAccts.Property_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUnit_IDNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.Unit_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUnit_IDNull()
            Me(Me.tableOtherAccts.Unit_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTenant_IDNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.Tenant_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTenant_IDNull()
            Me(Me.tableOtherAccts.Tenant_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMasterIDNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.MasterIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMasterIDNull()
            Me(Me.tableOtherAccts.MasterIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCAM_TITLENull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.CAM_TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCAM_TITLENull()
            Me(Me.tableOtherAccts.CAM_TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me.tableOtherAccts.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFormulaNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.FormulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFormulaNull()
            Me(Me.tableOtherAccts.FormulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCAM_FORMATNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.CAM_FORMATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCAM_FORMATNull()
            Me(Me.tableOtherAccts.CAM_FORMATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTenantNameNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.TenantNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTenantNameNull()
            Me(Me.tableOtherAccts.TenantNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOneTime_ChargeNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.OneTime_ChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOneTime_ChargeNull()
            Me(Me.tableOtherAccts.OneTime_ChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCAM_DUENull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.CAM_DUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCAM_DUENull()
            Me(Me.tableOtherAccts.CAM_DUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCAM_ChargeNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.CAM_ChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCAM_ChargeNull()
            Me(Me.tableOtherAccts.CAM_ChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCAM_PastDueNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.CAM_PastDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCAM_PastDueNull()
            Me(Me.tableOtherAccts.CAM_PastDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAccountNull()
            Me(Me.tableOtherAccts.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAmountRCVDNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.AmountRCVDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAmountRCVDNull()
            Me(Me.tableOtherAccts.AmountRCVDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCAMNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.CAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCAMNull()
            Me(Me.tableOtherAccts.CAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsManagementNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.ManagementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetManagementNull()
            Me(Me.tableOtherAccts.ManagementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStatementsNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.StatementsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStatementsNull()
            Me(Me.tableOtherAccts.StatementsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBalanceNull()
            Me(Me.tableOtherAccts.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableOtherAccts.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUpdated_byNull()
            Me(Me.tableOtherAccts.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPrepaidAccountNull() As Boolean
            Return Me.IsNull(Me.tableOtherAccts.PrepaidAccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPrepaidAccountNull()
            Me(Me.tableOtherAccts.PrepaidAccountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OwnerRow
        Inherits Global.System.Data.DataRow
        
        Private tableOwner As OwnerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOwner = CType(Me.Table,OwnerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableOwner.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableOwner.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Group_IdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_Id' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Group_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Address_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_1' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Address_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Address_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_2' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Address_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Zip_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip_Code' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Zip_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Phone_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone_Nbr' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Phone_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Person_to_Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Person_to_ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Person_to_Contact' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Person_to_ContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TINcd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOwner.TINcdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TINcd' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.TINcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soc_Sec_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Soc_Sec_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Soc_Sec_Nbr' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Soc_Sec_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Address_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_3' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Address_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cell_nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Cell_nbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell_nbr' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Cell_nbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax_nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Fax_nbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax_nbr' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Fax_nbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContractStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOwner.ContractStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractStart' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.ContractStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContractEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOwner.ContractEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractEnd' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.ContractEndColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
