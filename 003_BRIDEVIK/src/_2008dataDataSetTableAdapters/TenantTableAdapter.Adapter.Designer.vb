Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class TenantTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ' The commands' parameters stand in the order that the Insert and Update overloads index.
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim columns() As String = New String() { _
                "ID", "Group_Id", "Property_Id", "Unit_Id", "Unit_sqft", "Unit_Nbr", "OccType", _
                "DisplayName", "Business_Name", "Title", "First_name", "MI", "Surname", "Complement", _
                "Title2", "First_name2", "MI2", "Surname2", "Complement2", "Status", "Address", "Address2", _
                "City", "State", "Zip_Code", "Phone_Nbr", "Cell_Nbr", "Email", "TINcd", "Soc_Sec_Nbr", _
                "Drivers_Lic", "Picture", "Comments", "Nbr_Times_Late", "Nbr_non_Suff_Funds", _
                "Date_Last_Delinquent", "Security_Deposit", "Date_Sec_Deposit", "Cleaning_Fee", _
                "Last_Mo_Deposit", "Last_Update", "Rent_Charge", "Rent_Due", "Late_Rent_Due", "Prepaid", _
                "OneTime_Charge", "OneTime_Due", "Late_OneTime", "Late_Fee_Charge", "Late_Fee_this_Mo", _
                "Late_Late_Fee", "Late_Date", "CAM_DUE", "CAM_Charge", "Late_Cam_Due", "Current_Balance", _
                "Late_Balance", "TaxesDue", "LateTaxes", "Received_MTD", "YTD_Rent", "PrintUnit", _
                "PrintProperty", "LastRentZero", "TotalPastDue", "NextRentDue", "MoveInDate", "MoveOutDate", _
                "Use_Alternate", "Loan_Amount", "Rate", "Months", "Pmt_Method", "Origination_Date", _
                "Interest_Acct", "Principal_Acct", "DD_Enabled", "DD_Amount", "DD_DateProcessed", _
                "DD_Processed", "Eviction_date", "Tenant_Occupied", "Alert", "Loan", "Lease_ID", "Lease", _
                "Payment_type", "Date_Next_Due", "Date_Last_Charge", "GraceDays", "NoLateFee", "taxrate", _
                "Taxable", "LegacyID", "Date_Update", "Updated_by"}
            TableAdapterCommands.InitAdapter(Me._adapter, New _2008dataDataSet.TenantDataTable, Me.Connection, columns)
        End Sub
    End Class
End Namespace
