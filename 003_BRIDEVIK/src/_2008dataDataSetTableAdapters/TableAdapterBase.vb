Imports System.Data.OleDb

Namespace _2008dataDataSetTableAdapters

    ''' <summary>
    ''' The DataAdapter commands of a TableAdapter, built from its typed table as the DataSet
    ''' designer builds them for Jet: INSERT of every column but the AutoNumber ones, UPDATE that
    ''' sets the same columns, and UPDATE/DELETE whose WHERE holds the key and the original value of
    ''' every other column but Memo and OLE Object ones (optimistic concurrency). Parameters are
    ''' positional ("?"), in the order of the column list.
    ''' </summary>
    Friend Module TableAdapterCommands

        ' Memo (text longer than Jet's 255-character Text) and OLE Object columns stay out of the WHERE.
        Private Function IsCompared(ByVal col As DataColumn) As Boolean
            ' Byte arrays stand for OLE Object columns. A String counts as Memo when MaxLength is
            ' unset (-1) or over 255. For example, a Text(50) column with MaxLength 50 is
            ' compared, while one with MaxLength -1 is not.
            If col.DataType Is GetType(Byte()) Then Return False
            If col.DataType Is GetType(String) AndAlso (col.MaxLength < 0 OrElse col.MaxLength > 255) Then Return False
            Return True
        End Function

        ''' <summary>
        ''' Backquotes let Jet take table and column names that hold spaces or match reserved words.
        ''' </summary>
        Private Function Quote(ByVal name As String) As String
            Return "`" & name & "`"
        End Function

        ''' <summary>
        ''' Maps the column's .NET type to the parameter's DbType, with Decimal going to Currency.
        ''' Guid and byte arrays have TypeCode.Object, so they fall through to the two checks below,
        ''' and a byte array ends as Binary.
        ''' </summary>
        Private Function ParamType(ByVal col As DataColumn) As DbType
            Select Case Type.GetTypeCode(col.DataType)
                Case TypeCode.Boolean : Return DbType.Boolean
                Case TypeCode.Byte : Return DbType.Byte
                Case TypeCode.Int16 : Return DbType.Int16
                Case TypeCode.Int32 : Return DbType.Int32
                Case TypeCode.Single : Return DbType.Single
                Case TypeCode.Double : Return DbType.Double
                Case TypeCode.Decimal : Return DbType.Currency
                Case TypeCode.DateTime : Return DbType.DateTime
                Case TypeCode.String : Return DbType.String
            End Select
            If col.DataType Is GetType(Guid) Then Return DbType.Guid
            Return DbType.Binary
        End Function

        Private Sub AddParameter(ByVal cmd As OleDbCommand, ByVal name As String, ByVal col As DataColumn, ByVal version As DataRowVersion, ByVal nullMapping As Boolean)
            Dim p = cmd.CreateParameter()
            p.ParameterName = name
            p.SourceColumn = col.ColumnName
            p.SourceVersion = version
            p.SourceColumnNullMapping = nullMapping
            ' With null mapping, the adapter passes 1 when the original value is null and 0
            ' otherwise. The parameter is therefore typed Int32 to match the "? = 1" test in the
            ' WHERE, whatever the column's own type.
            p.DbType = If(nullMapping, DbType.Int32, ParamType(col))
            cmd.Parameters.Add(p)
        End Sub

        Private Function NewCommand(ByVal connection As OleDbConnection, ByVal text As String) As OleDbCommand
            Dim cmd As New OleDbCommand()
            cmd.Connection = connection
            cmd.CommandText = text
            cmd.CommandType = CommandType.Text
            ' The row is not refreshed from the command's output after it runs, so values Jet sets
            ' itself, such as AutoNumbers, are not read back into the table by these commands.
            cmd.UpdatedRowSource = UpdateRowSource.None
            Return cmd
        End Function

        ''' <summary>
        ''' Fills the adapter's table mapping and its Insert, Update and Delete commands for the table.
        ''' columnOrder names the columns in the database's order where it differs from the typed
        ''' table's (the parameter order that a partial adapter's overloads index).
        ''' </summary>
        Friend Sub InitAdapter(ByVal adapter As OleDbDataAdapter, ByVal table As DataTable, ByVal connection As OleDbConnection, Optional ByVal columnOrder() As String = Nothing)
            ' cols fixes both the column mappings and the order of every "?" in the commands, so
            ' columnOrder must list the columns in the order the database and the indexing
            ' overloads expect.
            Dim cols As New List(Of DataColumn)
            If columnOrder Is Nothing Then
                For Each col As DataColumn In table.Columns
                    cols.Add(col)
                Next
            Else
                For Each name As String In columnOrder
                    cols.Add(table.Columns(name))
                Next
            End If
            ' A table without a primary key is keyed by its unique constraint (InvoiceItems.ID).
            Dim key As New List(Of DataColumn)(table.PrimaryKey)
            ' Only the first unique constraint found is used. With neither a key nor a unique
            ' constraint, key stays empty and the WHERE holds only the compared columns.
            If key.Count = 0 Then
                For Each c As Constraint In table.Constraints
                    If TypeOf c Is UniqueConstraint Then
                        key.AddRange(CType(c, UniqueConstraint).Columns)
                        Exit For
                    End If
                Next
            End If

            Dim mapping As New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name Fill gives the first result set, so this mapping sends each
            ' query's rows to the typed table, column for column under the same names.
            mapping.SourceTable = "Table"
            mapping.DataSetTable = table.TableName
            For Each col As DataColumn In cols
                mapping.ColumnMappings.Add(col.ColumnName, col.ColumnName)
            Next
            adapter.TableMappings.Add(mapping)

            Dim tableName As String = Quote(table.TableName)
            Dim names As New List(Of String), marks As New List(Of String), sets As New List(Of String)
            adapter.InsertCommand = NewCommand(connection, "")
            adapter.UpdateCommand = NewCommand(connection, "")
            adapter.DeleteCommand = NewCommand(connection, "")
            For Each col As DataColumn In cols
                ' AutoNumber columns are left to Jet and are neither inserted nor set. A key
                ' column that is not AutoIncrement still appears in the SET list.
                If Not col.AutoIncrement Then
                    names.Add(Quote(col.ColumnName))
                    marks.Add("?")
                    sets.Add(Quote(col.ColumnName) & " = ?")
                    ' Insert and Update receive parameters in the same order as names and sets, so
                    ' each "?" matches its column's current value.
                    AddParameter(adapter.InsertCommand, col.ColumnName, col, DataRowVersion.Current, False)
                    AddParameter(adapter.UpdateCommand, col.ColumnName, col, DataRowVersion.Current, False)
                End If
            Next
            Dim where As New List(Of String)
            ' Delete and Update each get their own WHERE parameters. Update's come after its SET
            ' parameters, just as its WHERE follows SET in the text. where is rebuilt on each pass
            ' and ends up with the same text from both.
            For Each cmd As OleDbCommand In New OleDbCommand() {adapter.DeleteCommand, adapter.UpdateCommand}
                where.Clear()
                For Each col As DataColumn In cols
                    If key.Contains(col) Then
                        where.Add("(" & Quote(col.ColumnName) & " = ?)")
                        AddParameter(cmd, "Original_" & col.ColumnName, col, DataRowVersion.Original, False)
                    ElseIf IsCompared(col) Then
                        ' A compared column matches when the stored value and the original are
                        ' both null, or when they are equal. It takes two parameters, the null
                        ' flag first, following the order of the "?" marks.
                        where.Add("((? = 1 AND " & Quote(col.ColumnName) & " IS NULL) OR (" & Quote(col.ColumnName) & " = ?))")
                        AddParameter(cmd, "IsNull_" & col.ColumnName, col, DataRowVersion.Original, True)
                        AddParameter(cmd, "Original_" & col.ColumnName, col, DataRowVersion.Original, False)
                    End If
                Next
            Next
            ' Take ID (AutoNumber, key), Name (Text 50) and Notes (Memo). INSERT lists (`Name`,
            ' `Notes`) VALUES (?, ?). UPDATE sets both, with WHERE ((`ID` = ?) AND ((? = 1 AND
            ' `Name` IS NULL) OR (`Name` = ?))). That gives UPDATE five parameters and DELETE
            ' three.
            Dim whereText As String = " WHERE (" & String.Join(" AND ", where.ToArray()) & ")"
            adapter.InsertCommand.CommandText = "INSERT INTO " & tableName & " (" & String.Join(", ", names.ToArray()) & ") VALUES (" & String.Join(", ", marks.ToArray()) & ")"
            adapter.UpdateCommand.CommandText = "UPDATE " & tableName & " SET " & String.Join(", ", sets.ToArray()) & whereText
            adapter.DeleteCommand.CommandText = "DELETE FROM " & tableName & whereText
        End Sub

    End Module

    ''' <summary>
    ''' What the DataSet designer generates for each TableAdapter (Connection, ClearBeforeFill, Fill,
    ''' Update), shared by the adapters whose generated code is missing; the commands come from
    ''' TableAdapterCommands.
    ''' </summary>
    Public MustInherit Class TableAdapterBase(Of TTable As {DataTable, New})
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' The adapter, connection, query commands and table name are each created on first use and
        ''' then kept.
        ''' </summary>
        Private _adapter As OleDbDataAdapter
        Private _connection As OleDbConnection
        Private _commandCollection() As OleDbCommand
        Private _clearBeforeFill As Boolean
        Private _tableName As String

        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Protected ReadOnly Property TableName() As String
            Get
                ' A new typed table is built once, only to read its name.
                If Me._tableName Is Nothing Then Me._tableName = New TTable().TableName
                Return Me._tableName
            End Get
        End Property

        Protected Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter()
                    ' A fresh typed table supplies the schema. The commands are bound to
                    ' Me.Connection, which creates the default connection if none was set.
                    TableAdapterCommands.InitAdapter(Me._adapter, New TTable(), Me.Connection)
                End If
                Return Me._adapter
            End Get
        End Property

        Public Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New OleDbConnection()
                    ' This one connection object is shared by the adapter and every query command.
                    ' Setting its ConnectionString, as frmBatchJE does with DataConnection,
                    ' switches all of them without going through the setter.
                    Me._connection.ConnectionString = Me.DefaultConnectionString()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As OleDbConnection)
                ' The field is set first because the Adapter and CommandCollection getters below
                ' build themselves, if not yet built, with Me.Connection. Reading them here forces
                ' both to exist.
                Me._connection = value
                Me.Adapter.InsertCommand.Connection = value
                Me.Adapter.UpdateCommand.Connection = value
                Me.Adapter.DeleteCommand.Connection = value
                For Each cmd As OleDbCommand In Me.CommandCollection
                    cmd.Connection = value
                Next
            End Set
        End Property

        ''' <summary>The connection string of the settings, until the forms set DataConnection.</summary>
        Protected Overridable Function DefaultConnectionString() As String
            Return Global.BRIDEVIK.My.MySettings.Default._2008dataConnectionString
        End Function

        ''' <summary>The SELECT of each Fill; the first one is Fill's.</summary>
        Protected Overridable Function Queries() As String()
            ' Derived adapters append further SELECTs after this one, and FillBy picks them by
            ' index, so index 0 must stay Fill's.
            Return New String() {Me.SelectAll()}
        End Function

        ''' <summary>The SELECT of the typed table's columns.</summary>
        Protected Function SelectAll() As String
            Dim names As New List(Of String)
            ' Columns follow the typed table's order and are backquoted just as
            ' TableAdapterCommands quotes them.
            For Each col As DataColumn In New TTable().Columns
                names.Add("`" & col.ColumnName & "`")
            Next
            Return "SELECT " & String.Join(", ", names.ToArray()) & " FROM `" & Me.TableName & "`"
        End Function

        Protected ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' Queries is called only when the array is first built. Each command takes the
                ' connection current at that moment, and the Connection setter moves them
                ' afterwards.
                If (Me._commandCollection Is Nothing) Then
                    Dim texts() As String = Me.Queries()
                    Me._commandCollection = New OleDbCommand(texts.Length - 1) {}
                    For i As Integer = 0 To texts.Length - 1
                        Me._commandCollection(i) = New OleDbCommand()
                        Me._commandCollection(i).Connection = Me.Connection
                        Me._commandCollection(i).CommandText = texts(i)
                        Me._commandCollection(i).CommandType = CommandType.Text
                    Next
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Overridable Overloads Function Fill(ByVal dataTable As TTable) As Integer
            ' Fill always runs Queries(0).
            Return Me.FillBy(dataTable, 0)
        End Function

        ''' <summary>Fills the table through the query at that index of Queries.</summary>
        Protected Function FillBy(ByVal dataTable As TTable, ByVal query As Integer) As Integer
            ' The select command is swapped on every call, so the shared adapter runs whichever
            ' query was asked for last.
            Me.Adapter.SelectCommand = Me.CommandCollection(query)
            ' With ClearBeforeFill False, the rows are added to those already present, merged by
            ' primary key where the table has one.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Returns the number of rows added to or refreshed in the table.
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Overloads Function Update(ByVal dataTable As TTable) As Integer
            ' Runs INSERT, UPDATE or DELETE for each changed row. An UPDATE or DELETE whose WHERE
            ' finds no row, because a compared column changed in the database after the row was
            ' read, makes the adapter throw DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function

    End Class

End Namespace
