''' <summary>
''' The work-order form's start: the work order or unit it opens on, loading and saving work orders,
''' starting a new one and the state of its buttons.
''' </summary>
Partial Public Class frmWorkOrders

    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider

    ''' <summary>The unit (its ID) a new work order is for.</summary>
    Public WriteOnly Property SetUnit() As String
        Set(ByVal value As String)
            If value > "" Then IncomingUnit = New Guid(value)
        End Set
    End Property

    ''' <summary>The work order (its ID) the form shows alone; "" for all.</summary>
    Public WriteOnly Property ShowWO() As String
        Set(ByVal value As String)
            sShowWO = value
            If value > "" Then DefaultWO = New Guid(value)
        End Set
    End Property

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Loads the checkbook's work orders and what they refer to, and joins the form's handlers to
    ''' its controls and lists.
    ''' </summary>
    Private Sub frmWorkOrders_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadCurrencyText(Me)
        WorkOrderTableAdapter.Connection.ConnectionString = DataConnection
        TenantTableAdapter.Connection.ConnectionString = DataConnection
        VendorTableAdapter.Connection.ConnectionString = DataConnection
        PropertyTableAdapter.Connection.ConnectionString = DataConnection
        UnitTableAdapter.Connection.ConnectionString = DataConnection
        CheckBookTableAdapter.Connection.ConnectionString = DataConnection
        _2008dataDataSet.EnforceConstraints = False
        CheckBookTableAdapter.Fill(_2008dataDataSet.CheckBook)
        PropertyTableAdapter.Fill(_2008dataDataSet._Property)
        UnitTableAdapter.Fill(_2008dataDataSet.Unit)
        TenantTableAdapter.Fill(_2008dataDataSet.Tenant)
        VendorTableAdapter.Fill(_2008dataDataSet.Vendor)
        WorkOrderTableAdapter.Fill(_2008dataDataSet.WorkOrder)

        AddHandler WorkOrderBindingSource.CurrentChanged, AddressOf WorkOrderBindingSource_CurrentChanged
        AddHandler CheckBookBindingSource.CurrentChanged, AddressOf CheckBookBindingSource_CurrentChanged
        AddHandler PropertyBindingSource.CurrentChanged, AddressOf PropertyBindingSource_CurrentChanged
        AddHandler UnitBindingSource.CurrentChanged, AddressOf UnitBindingSource_CurrentChanged
        AddHandler BindingNavigatorAddNewItem.Click, AddressOf BindingNavigatorAddNewItem_Click
        AddHandler BindingNavigatorDeleteItem.Click, AddressOf BindingNavigatorDeleteItem_Click
        AddHandler btnClear.Click, AddressOf btnClear_Click
        AddHandler btnCurrent.Click, AddressOf CurrentProperty_Click_2
        AddHandler btnAll.Click, AddressOf AllProperties_Click_2
        AddHandler ToolStripComboBox1.SelectedIndexChanged, AddressOf ToolStripComboBox1_SelectedIndexChanged
        AddHandler cmbStatus.SelectedIndexChanged, AddressOf ComboBox1_SelectedIndexChanged
        AddHandler cmbVendor.SelectedIndexChanged, AddressOf ComboBox4_SelectedIndexChanged
        AddHandler WorkOrderDataGridView.CellFormatting, AddressOf WorkOrderDataGridView_CellFormatting
        AddHandler btnPrintWO.Click, AddressOf btnPrintWO_Click
        AddHandler btnReports.Click, AddressOf btnReports_Click
        AddHandler btnBill.Click, AddressOf btnBill_Click
        AddHandler TitleTextBox.TextChanged, AddressOf TitleTextBox_TextChanged
        AddHandler Act_CostTextBox.Validated, AddressOf Act_CostTextBox_Validated

        If ToolStripComboBox1.SelectedIndex < 0 Then ToolStripComboBox1.Text = "Open"
        TreeView1.Visible = False
        If sShowWO > "" Then ToolStripComboBox1.Text = "All"
        Setfilter()
        WorkOrderBindingSource_CurrentChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Starts a new work order of the main window's checkbook and property, numbered from the
    ''' checkbook's next work-order number, open and dated at the posting date. The unit is chosen
    ''' from the tree.
    ''' </summary>
    Public Sub StartNewWO()
        IsNew = True
        Dim ck As Object = frmMain.CheckBookBindingSource.Current
        Dim iNext As Integer = 1
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from CheckBook where ID = [p0]", ck("ID").ToString)
            If rs.RecordCount > 0 AndAlso Not IsDBNull(rs.Fields("Next_WO_Nbr").Value) Then iNext = CInt(rs.Fields("Next_WO_Nbr").Value)
            rs.Close()
        Finally
            db.Close()
        End Try
        WorkOrderBindingSource.Position = WorkOrderBindingSource.IndexOf(WorkOrderBindingSource.AddNew())
        With WorkOrderBindingSource
            .Current("ID") = Guid.NewGuid
            .Current("Group_Id") = ck("ID")
            If frmMain.PropertyBindingSource.Current IsNot Nothing Then .Current("Property_ID") = frmMain.PropertyBindingSource.Current("ID")
            .Current("Unit_id") = Guid.Empty
            .Current("Vendor_ID") = Guid.Empty
            .Current("WO_NBR") = iNext
            .Current("Add_Date") = gPostingDate
            .Current("Est_Comp_Date") = gPostingDate
            .Current("Status") = 2
            .Current("Title") = ""
            ' Mono's boxes don't show values set on a row being added until told to read it again.
            .ResetBindings(False)
        End With
        cmbStatus.Text = "Open"
        cmbVendor.SelectedIndex = -1 ' no vendor picked (Mono kept the index, so picking the same vendor showed nothing)
        CheckBookBindingSource.Filter = "ID = '" & ck("ID").ToString & "'"
        TreeView1.Visible = True
        FillTreeview()
        updateFormat()
    End Sub

    ''' <summary>Saves the work order; a new one takes the checkbook's next work-order number.</summary>
    Private Sub WorkOrderBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkOrderBindingNavigatorSaveItem.Click
        If WorkOrderBindingSource.Current Is Nothing Then Exit Sub
        ValidateActive(Me)
        With WorkOrderBindingSource
            If cmbVendor.Text > "" AndAlso VendorBindingSource.Current IsNot Nothing Then .Current("Vendor_ID") = VendorBindingSource.Current("ID")
            If cmbStatus.SelectedIndex > -1 Then .Current("Status") = cmbStatus.SelectedIndex
            If UsrAcct1.Account > "" Then .Current("GL_Account") = UsrAcct1.Account
            .Current("Date_Update") = Now
            .Current("Updated_by") = gUser.Name
            .EndEdit()
        End With
        WorkOrderTableAdapter.Update(_2008dataDataSet.WorkOrder)
        If IsNew Then
            Dim db As DAO.Database = OpenBRIDEVIKDatabase()
            Try
                Dim rs As DAO.Recordset = OpenQuery(db, "Select * from CheckBook where ID = [p0]", frmMain.CheckBookBindingSource.Current("ID").ToString)
                If rs.RecordCount > 0 Then
                    rs.Edit()
                    rs.Fields("Next_WO_Nbr").Value = CInt(WorkOrderBindingSource.Current("WO_NBR")) + 1
                    rs.Update()
                End If
                rs.Close()
            Finally
                db.Close()
            End Try
            IsNew = False
            TreeView1.Visible = False
        End If
        Dim id As Object = WorkOrderBindingSource.Current("ID")
        WorkOrderTableAdapter.Fill(_2008dataDataSet.WorkOrder)
        Setfilter()
        Dim i As Integer = WorkOrderBindingSource.Find("ID", id)
        If i > -1 Then WorkOrderBindingSource.Position = i
        updateFormat()
    End Sub

    ''' <summary>Offers each button only where it applies: while a work order is new, or for the one shown.</summary>
    Public Sub updateFormat()
        Dim bCurrent As Boolean = WorkOrderBindingSource.Current IsNot Nothing
        BindingNavigatorAddNewItem.Enabled = Not IsNew
        BindingNavigatorDeleteItem.Enabled = Not IsNew And bCurrent
        btnClear.Enabled = IsNew
        WorkOrderBindingNavigatorSaveItem.Enabled = bCurrent And TitleTextBox.Text.Trim > ""
        btnPrintWO.Enabled = bCurrent And Not IsNew
        btnBill.Enabled = bCurrent And Not IsNew And Business_NameTextBox.Text.Trim > "" _
                          AndAlso IsNumeric(Act_CostTextBox.Text) AndAlso CDec(Act_CostTextBox.Text) <> 0
        WorkOrderDataGridView.Enabled = Not IsNew
        TreeView1.Visible = IsNew
    End Sub

End Class
