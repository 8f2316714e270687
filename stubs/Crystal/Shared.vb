' Stand-in for Crystal Reports' CrystalDecisions.Shared (the enums and the data source connection the code uses).
' Crystal Reports is a report engine, not rebuilt here: see ReportDocument.vb.
Namespace Global.CrystalDecisions.Shared

    Public Enum ExportFormatType
        PortableDocFormat = 5
    End Enum

    Public Enum SortDirection
        DescendingOrder = 0
        AscendingOrder = 1
    End Enum

    ' Page margins in twips.
    Public Structure PageMargins
        Public leftMargin As Integer
        Public topMargin As Integer
        Public rightMargin As Integer
        Public bottomMargin As Integer

        Public Sub New(ByVal leftMargin As Integer, ByVal topMargin As Integer, ByVal rightMargin As Integer, ByVal bottomMargin As Integer)
            Me.leftMargin = leftMargin
            Me.topMargin = topMargin
            Me.rightMargin = rightMargin
            Me.bottomMargin = bottomMargin
        End Sub
    End Structure

    Public Interface IConnectionInfo
        Sub SetConnection(ByVal server As String, ByVal database As String, ByVal useIntegratedSecurity As Boolean)
    End Interface

    ' A report's data source: for an Access report the server and the database are both the .mdb file.
    Friend Class DataSourceConnection
        Implements IConnectionInfo

        Public ServerName As String = ""
        Public DatabaseName As String = ""

        Public Sub SetConnection(ByVal server As String, ByVal database As String, ByVal useIntegratedSecurity As Boolean) Implements IConnectionInfo.SetConnection
            ServerName = server
            DatabaseName = database
        End Sub
    End Class

    ' A report has one data source connection.
    Public Class DataSourceConnections
        Friend ReadOnly Connection As New DataSourceConnection

        Default Public ReadOnly Property Item(ByVal index As Integer) As IConnectionInfo
            Get
                If index <> 0 Then Throw New ArgumentOutOfRangeException("index")
                Return Connection
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return 1
            End Get
        End Property
    End Class

End Namespace
