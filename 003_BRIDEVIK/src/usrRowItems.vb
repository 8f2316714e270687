''' <summary>
''' One item line of a check or invoice: number, account, description, property, unit and amount.
''' usrCheckItems creates the lines and lists them; ID holds the saved item's ID, if any.
''' PropertyBindingSource and UnitBindingSource are positioned on the property and unit shown.
''' </summary>
Public Class usrRowItems
    Public Event AmountChanged(ByVal Row As usrRowItems)
    Public Event RowEntered(ByVal Row As usrRowItems)
    Public Event RowTabbed(ByVal Row As usrRowItems)

    Dim bLoading As Boolean = False

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Binds the line to the Property and Unit tables the item list holds and lists the properties
    ''' of the current checkbook.
    ''' </summary>
    Public Sub Init(ByVal ds As _2008dataDataSet)
        bLoading = True
        PropertyBindingSource.DataSource = ds
        PropertyBindingSource.DataMember = "Property"
        PropertyBindingSource.Filter = "Group_ID = '" & guGroupID.ToString & "'"
        PropertyBindingSource.Sort = "Property_Name ASC"
        UnitBindingSource.DataSource = ds
        UnitBindingSource.DataMember = "Unit"
        UnitBindingSource.Filter = "Property_ID = '" & Guid.Empty.ToString & "'"
        UnitBindingSource.Sort = "Unit_Nbr ASC"
        cmbProperty.Items.Clear()
        For Each r As DataRowView In PropertyBindingSource
            cmbProperty.Items.Add(r("Property_Name").ToString)
        Next
        If My.Settings.OpenAccounts Then
            UsrAcct1.Type = usrAcct.uType.AllButTotals
        Else
            UsrAcct1.Type = usrAcct.uType.CheckItem
        End If
        UsrAcct1.GroupID = guGroupID
        bLoading = False
    End Sub

    ''' <summary>
    ''' Fills the line. The property comes first, since the account list is the property's.
    ''' </summary>
    Public Sub SetValues(ByVal Number As Integer, ByVal Account As String, ByVal Description As String, ByVal Amount As Decimal, ByVal PropertyName As String, ByVal UnitNbr As String)
        TXTNum.Text = Number.ToString
        cmbProperty.Text = PropertyName
        SelectProperty()
        cmbUnit.Text = UnitNbr
        SelectUnit()
        UsrAcct1.Account = Account
        txtDescription.Text = Description
        txtAmount.Text = Amount.ToString("0.00")
    End Sub

    ''' <summary>
    ''' The amount shown, or 0 when the text is not a number.
    ''' </summary>
    Public ReadOnly Property Amount() As Decimal
        Get
            If IsNumeric(txtAmount.Text) Then Return CDec(txtAmount.Text)
            Return 0
        End Get
    End Property

    Public ReadOnly Property IsBlank() As Boolean
        Get
            Return UsrAcct1.Account = "" And txtDescription.Text.Trim = "" And Amount = 0
        End Get
    End Property

    Public Property Enable() As Boolean
        Get
            Return txtAmount.Enabled
        End Get
        Set(ByVal value As Boolean)
            UsrAcct1.Enable = value
            txtDescription.Enabled = value
            cmbProperty.Enabled = value
            cmbUnit.Enabled = value
            txtAmount.Enabled = value
        End Set
    End Property

    ' Positions PropertyBindingSource on the property named, then lists its units and accounts.
    Private Sub SelectProperty()
        Dim pos As Integer = -1
        Dim PropertyID As Guid = Guid.Empty
        If cmbProperty.Text.Trim > "" And PropertyBindingSource.DataSource IsNot Nothing Then
            pos = PropertyBindingSource.Find("Property_Name", cmbProperty.Text.Trim)
        End If
        If pos > -1 Then
            PropertyBindingSource.Position = pos
            PropertyID = PropertyBindingSource.Current("ID")
        End If
        If UnitBindingSource.DataSource Is Nothing Then Return
        UnitBindingSource.Filter = "Property_ID = '" & PropertyID.ToString & "'"
        cmbUnit.Items.Clear()
        For Each r As DataRowView In UnitBindingSource
            cmbUnit.Items.Add(r("Unit_Nbr").ToString)
        Next
        Dim acct As String = UsrAcct1.Account
        UsrAcct1.PropertyID = PropertyID
        If acct > "" Then UsrAcct1.Account = acct
    End Sub

    Private Sub SelectUnit()
        If cmbUnit.Text.Trim = "" Or UnitBindingSource.DataSource Is Nothing Then Return
        Dim pos As Integer = UnitBindingSource.Find("Unit_Nbr", cmbUnit.Text.Trim)
        If pos > -1 Then UnitBindingSource.Position = pos
    End Sub

    Private Sub cmbProperty_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProperty.SelectedIndexChanged, cmbProperty.Leave
        If bLoading Then Return
        SelectProperty()
    End Sub

    Private Sub cmbUnit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbUnit.SelectedIndexChanged, cmbUnit.Leave
        SelectUnit()
    End Sub

    Private Sub txtAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged
        RaiseEvent AmountChanged(Me)
    End Sub

    Private Sub txtAmount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.Leave
        ' The box is shown as the Amount that the saving code takes, always a number.
        txtAmount.Text = Amount.ToString("0.00")
    End Sub

    Private Sub txtAmount_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtAmount.PreviewKeyDown
        If e.KeyCode = Keys.Tab And Not e.Shift Then RaiseEvent RowTabbed(Me)
    End Sub

    Private Sub usrRowItems_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        RaiseEvent RowEntered(Me)
    End Sub

End Class
