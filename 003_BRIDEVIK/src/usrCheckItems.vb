''' <summary>
''' The item lines of a check or an invoice (usrRowItems), numbered from 1. Lines are added with
''' Add or loaded from saved items with updatefromDatabase; the owning form saves them by reading
''' Item(1) to Item(RowCount). TotalChanged reports the sum of the amounts after each change.
''' </summary>
Public Class usrCheckItems
    Public Event TotalChanged(ByVal TtlCheck As Decimal)
    Public Event AmountChanged(ByVal Amount As String)
    Public Event CurrentChanged(ByVal Current As Integer)
    Public Event RowTabbed()

    Private Rows As New List(Of usrRowItems)
    ' The properties and units the lines choose from, read from the open database.
    Private Data As _2008dataDataSet
    Private bEnable As Boolean = True
    Private bEdit As Boolean = False
    Private iSelected As Integer = 0

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public ReadOnly Property RowCount() As Integer
        Get
            Return Rows.Count
        End Get
    End Property

    ''' <summary>
    ''' The line at Index (1 to RowCount), or Nothing for a blank line or an index out of range.
    ''' </summary>
    Public Function Item(ByVal Index As Integer) As usrRowItems
        If Index < 1 Or Index > Rows.Count Then Return Nothing
        If Rows(Index - 1).IsBlank Then Return Nothing
        Return Rows(Index - 1)
    End Function

    ''' <summary>
    ''' The line that last had the focus (1 to RowCount), 0 for none.
    ''' </summary>
    Public Property SelectedIndex() As Integer
        Get
            Return iSelected
        End Get
        Set(ByVal value As Integer)
            If iSelected = value Then Return
            iSelected = value
            RaiseEvent CurrentChanged(iSelected)
        End Set
    End Property

    ''' <summary>
    ''' Locks or frees the lines shown; a line added later can be typed into, as the invoice form,
    ''' whose designer sets False, needs.
    ''' </summary>
    Public Property Enable() As Boolean
        Get
            Return bEnable
        End Get
        Set(ByVal value As Boolean)
            bEnable = value
            For Each r As usrRowItems In Rows
                r.Enable = value
            Next
        End Set
    End Property

    ''' <summary>
    ''' True while the lines of a saved check are being edited, False for a new one.
    ''' </summary>
    Public Property Edit() As Boolean
        Get
            Return bEdit
        End Get
        Set(ByVal value As Boolean)
            bEdit = value
        End Set
    End Property

    ''' <summary>
    ''' Appends a line. A blank property name takes the property current on the main screen.
    ''' </summary>
    Public Sub Add(ByVal Account As String, ByVal Description As String, ByVal Amount As Decimal, ByVal PropertyName As String, ByVal UnitNbr As String)
        AddRow(Account, Description, Amount, PropertyName, UnitNbr, "")
    End Sub

    Private Function AddRow(ByVal Account As String, ByVal Description As String, ByVal Amount As Decimal, ByVal PropertyName As String, ByVal UnitNbr As String, ByVal ItemID As String) As usrRowItems
        If Data Is Nothing Then LoadData()
        If (PropertyName & "").Trim = "" Then
            Try
                PropertyName = frmMain.PropertyBindingSource.Current("Property_Name").ToString
            Catch ex As Exception
                PropertyName = ""
            End Try
        End If
        Dim r As New usrRowItems
        r.Init(Data)
        r.Name = "Row" & (Rows.Count + 1).ToString
        r.TabIndex = Rows.Count
        pnlRows.Controls.Add(r)
        Rows.Add(r)
        r.SetValues(Rows.Count, Account & "", Description & "", Amount, PropertyName & "", UnitNbr & "")
        r.ID.Text = ItemID
        AddHandler r.AmountChanged, AddressOf Row_AmountChanged
        AddHandler r.RowEntered, AddressOf Row_Entered
        AddHandler r.RowTabbed, AddressOf Row_Tabbed
        PlaceRows()
        SelectedIndex = Rows.Count
        RaiseEvent TotalChanged(Total())
        Return r
    End Function

    ''' <summary>
    ''' Removes the line at Index (1 to RowCount) and numbers the rest again.
    ''' </summary>
    Public Sub Delete(ByVal Index As Integer)
        If Index < 1 Or Index > Rows.Count Then Return
        Dim r As usrRowItems = Rows(Index - 1)
        Rows.RemoveAt(Index - 1)
        pnlRows.Controls.Remove(r)
        r.Dispose()
        For i As Integer = 0 To Rows.Count - 1
            Rows(i).TXTNum.Text = (i + 1).ToString
        Next
        PlaceRows()
        iSelected = Math.Min(iSelected, Rows.Count)
        RaiseEvent CurrentChanged(iSelected)
        RaiseEvent TotalChanged(Total())
    End Sub

    Public Sub Clear()
        pnlRows.Controls.Clear()
        For Each r As usrRowItems In Rows
            r.Dispose()
        Next
        Rows.Clear()
        ' The next line added reads the properties and units again.
        Data = Nothing
        SelectedIndex = 0
        RaiseEvent TotalChanged(0)
    End Sub

    ''' <summary>
    ''' Shows the saved items the binding source lists (CheckItems or InvoiceItems rows), in its
    ''' order.
    ''' </summary>
    Public Sub updatefromDatabase(ByVal Items As BindingSource)
        Clear()
        For Each drv As DataRowView In Items
            Dim amt As Decimal = 0
            If Not IsDBNull(drv("Amt")) Then amt = drv("Amt")
            Dim r As usrRowItems = AddRow(drv("Account").ToString, drv("Description").ToString, amt, drv("Property_Name").ToString, drv("Unit_Nbr").ToString, drv("ID").ToString)
            If Not IsDBNull(drv("Item_Number")) Then r.TXTNum.Text = drv("Item_Number").ToString
        Next
        SelectedIndex = Math.Min(1, Rows.Count)
    End Sub

    Public Function Total() As Decimal
        Dim t As Decimal = 0
        For Each r As usrRowItems In Rows
            t += r.Amount
        Next
        Return t
    End Function

    Private Sub LoadData()
        Data = New _2008dataDataSet
        Data.EnforceConstraints = False
        Try
            Dim PropertyTableAdapter As New _2008dataDataSetTableAdapters.PropertyTableAdapter
            PropertyTableAdapter.Connection.ConnectionString = DataConnection
            PropertyTableAdapter.Fill(Data._Property)
            Dim UnitTableAdapter As New _2008dataDataSetTableAdapters.UnitTableAdapter
            UnitTableAdapter.Connection.ConnectionString = DataConnection
            UnitTableAdapter.Fill(Data.Unit)
        Catch ex As Exception
            ' With no database open the lines offer no properties or units.
        End Try
    End Sub

    Private Sub PlaceRows()
        Dim p As Point = pnlRows.AutoScrollPosition
        For i As Integer = 0 To Rows.Count - 1
            Rows(i).Location = New Point(p.X, p.Y + i * Rows(i).Height)
        Next
    End Sub

    Private Sub Row_AmountChanged(ByVal Row As usrRowItems)
        RaiseEvent AmountChanged(Row.txtAmount.Text)
        RaiseEvent TotalChanged(Total())
    End Sub

    Private Sub Row_Entered(ByVal Row As usrRowItems)
        SelectedIndex = Rows.IndexOf(Row) + 1
    End Sub

    Private Sub Row_Tabbed(ByVal Row As usrRowItems)
        If Rows.IndexOf(Row) = Rows.Count - 1 Then RaiseEvent RowTabbed()
    End Sub

End Class
