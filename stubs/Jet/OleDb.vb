' Stand-in for System.Data.OleDb with the Microsoft Jet 4.0 OLE DB provider (Mono's System.Data.OleDb throws
' NotImplementedException): connection, command and data reader as the code and the typed DataSets' TableAdapters
' use them, on System.Data.Common, running on JetStandIn.JetSql (an .mdb is a SQLite file).
Imports System.Data.Common
Imports Mono.Data.Sqlite
Imports JetStandIn

Namespace Global.System.Data.OleDb

    ' An error raised by the engine, with Jet's text and error number.
    Public Class OleDbException
        Inherits DbException
        Public Sub New(ByVal message As String, ByVal errorCode As Integer)
            MyBase.New(message, errorCode)
        End Sub
    End Class

    ' A connection to one database file: "Provider=...;Data Source=<file>;Jet OLEDB:System Database=..." (only
    ' Data Source counts). The file is opened at Open and released at Close.
    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New DbConnectionStringBuilder()
                b.ConnectionString = _connectionString
                Return If(b.ContainsKey("Data Source"), CStr(b("Data Source")), "")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This fixed version string is returned even while the connection is closed,
                ' whereas the real OleDbConnection throws InvalidOperationException for
                ' ServerVersion on a closed connection.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(_sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                If _sqlite Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
                Return _sqlite
            End Get
        End Property

        Public Overrides Sub Open()
            If _sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            _sqlite = JetSql.OpenFile(DataSource)
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If _sqlite Is Nothing Then Return
            _sqlite.Dispose()
            _sqlite = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Transactions always fail with NotSupportedException here, unlike the real
            ' OleDbConnection, which starts one through the Jet provider.
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        ' Jet's user roster (the one schema the code asks for): one row, COMPUTER_NAME first, for each machine that
        ' has the file open; here, this machine.
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            ' The schema Guid and the restrictions are ignored, so every call returns this one-row
            ' roster, even on a closed connection. The real method returns the schema that was
            ' asked for, and throws InvalidOperationException when the connection is closed.
            Dim t As New DataTable("UserRoster")
            t.Columns.Add("COMPUTER_NAME", GetType(String))
            t.Columns.Add("LOGIN_NAME", GetType(String))
            t.Columns.Add("CONNECTED", GetType(Boolean))
            t.Columns.Add("SUSPECT_STATE", GetType(Object))
            t.Rows.Add(Environment.MachineName, "Admin", True, DBNull.Value)
            Return t
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ' A Jet SQL statement with positional ? parameters.
    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' The timeout is stored but Build never passes it to SQLite, so it has no effect. The real
        ''' OleDbCommand hands it to the provider.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ' The SQLite command: the text translated, the parameters in order, in their stored forms.
        Private Function Build() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available Connection.")
            End If
            Dim text = CommandText
            If CommandType = CommandType.TableDirect Then text = "SELECT * FROM [" & text & "]"
            Dim cmd = JetSql.NewCommand(_connection.Sqlite, text)
            For Each p As OleDbParameter In _parameters
                cmd.Parameters.Add(New SqliteParameter() With {.Value = JetSql.ToStore(p.Value, p.JetType)})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd = Build()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim cmd = Build()
            Return New OleDbDataReader(cmd, cmd.ExecuteReader(behavior And Not CommandBehavior.CloseConnection),
                If((behavior And CommandBehavior.CloseConnection) <> 0, _connection, Nothing))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r = ExecuteReader()
                Return If(r.Read(), r.GetValue(0), Nothing)
            End Using
        End Function
    End Class

    ' Rows of a query, with Jet's types (JetSql.FromStore by each column's declared type).
    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _command As SqliteCommand
        Private ReadOnly _reader As SqliteDataReader
        Private ReadOnly _closeConnection As OleDbConnection
        Private _types() As String

        Friend Sub New(ByVal command As SqliteCommand, ByVal reader As SqliteDataReader, ByVal closeConnection As OleDbConnection)
            _command = command
            _reader = reader
            _closeConnection = closeConnection
            ReadTypes()
        End Sub

        Private Sub ReadTypes()
            ReDim _types(_reader.FieldCount - 1)
            For i = 0 To _types.Length - 1
                _types(i) = _reader.GetDataTypeName(i)
            Next
        End Sub

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return JetSql.FromStore(_reader.GetValue(ordinal), _types(ordinal))
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim n = Math.Min(values.Length, FieldCount)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Select Case JetSql.BaseType(_types(ordinal))
                Case "YESNO" : Return GetType(Boolean)
                Case "DATETIME" : Return GetType(Date)
                Case "GUID" : Return GetType(Guid)
                Case "CURRENCY", "DECIMAL" : Return GetType(Decimal)
                Case "LONG", "COUNTER" : Return GetType(Integer)
                Case "SHORT" : Return GetType(Short)
                Case "BYTE" : Return GetType(Byte)
                Case "SINGLE" : Return GetType(Single)
                Case "DOUBLE" : Return GetType(Double)
                Case "TEXT", "LONGTEXT" : Return GetType(String)
                Case "LONGBINARY", "BINARY" : Return GetType(Byte())
            End Select
            Return _reader.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _types(ordinal)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _reader.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            For i = 0 To FieldCount - 1
                If String.Equals(GetName(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Throw New IndexOutOfRangeException(name)
        End Function

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _reader.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _reader.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _reader.RecordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            If Not _reader.NextResult() Then Return False
            ReadTypes()
            Return True
        End Function

        Public Overrides Sub Close()
            _reader.Close()
            _command.Dispose()
            If _closeConnection IsNot Nothing Then _closeConnection.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            ' SQLite's schema table is returned unchanged, so its column types are SQLite's own
            ' and need not match what GetFieldType and GetValue report. The real reader describes
            ' the provider's OLE DB types.
            Return _reader.GetSchemaTable()
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _reader.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            ' This getter, and the typed getters after it, convert with Visual Basic's
            ' conversions, so a value of a different type is coerced. For example, GetInt32 rounds
            ' a Double and GetBoolean accepts a number. The real OleDbDataReader performs no
            ' conversion and throws InvalidCastException unless the value already has the
            ' requested type.
            Return CBool(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim b = CType(GetValue(ordinal), Byte())
            If buffer Is Nothing Then Return b.Length
            Dim n = CInt(Math.Max(0, Math.Min(length, b.Length - dataOffset)))
            Array.Copy(b, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return CStr(GetValue(ordinal))(0)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim s = CStr(GetValue(ordinal))
            If buffer Is Nothing Then Return s.Length
            Dim n = CInt(Math.Max(0, Math.Min(length, s.Length - dataOffset)))
            s.CopyTo(CInt(dataOffset), buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return CDate(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return CDec(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return CDbl(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return CSng(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return CType(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return CShort(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return CLng(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function
    End Class

End Namespace
