' Stand-in for DAO's Recordset and its Fields (Microsoft DAO 3.6): a cursor over rows read when the
' recordset is opened, that writes AddNew/Edit/Update/Delete back to its table by rowid.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite
Imports JetStandIn

Namespace Global.DAO

    Public Class Recordset
        Private mDb As Database
        Private mName As String
        Private mTable As String            ' the table rows are written back to; Nothing when read-only
        Private mNames As String()
        Private mTypes As String()          ' declared Jet type of each column
        Private mWritable As Boolean()      ' the column is a column of mTable
        Private mRows As New List(Of Object())
        Private mIds As New List(Of Long)
        Private mDeleted As New List(Of Boolean)
        Private mLive As Integer
        Private mPos As Integer
        Private mMode As Integer            ' 0 none, 1 Edit, 2 AddNew
        Private mBuffer As Object()
        Private mDirty As Boolean()
        Private mFields As Fields
        Private mNoMatch As Boolean
        Private mIndex As String

        Private Sub New(ByVal db As Database, ByVal name As String)
            mDb = db
            mName = name
        End Sub

        ' A table-type recordset: every row of the table.
        Friend Shared Function OpenTable(ByVal db As Database, ByVal table As String) As Recordset
            Dim rs As New Recordset(db, table)
            Using conn As SqliteConnection = db.Connect()
                rs.mTable = TableName(conn, table)
                If rs.mTable Is Nothing Then Throw DaoError(3078, "The Microsoft Jet database engine cannot find the input table or query '" & table & "'.  Make sure it exists and that its name is spelled correctly.")
                rs.Load(conn, New SqliteCommand("SELECT rowid, * FROM """ & rs.mTable & """", conn), True)
            End Using
            Return rs
        End Function

        ' A dynaset on (translated) Jet SQL with its @name values; a query on one table (no join,
        ' DISTINCT, GROUP BY or totals) can be written back.
        Friend Shared Function OpenQuery(ByVal db As Database, ByVal sql As String, ByVal values As Dictionary(Of String, Object)) As Recordset
            Dim rs As New Recordset(db, sql)
            Using conn As SqliteConnection = db.Connect()
                Dim head As Match = Regex.Match(sql, "^\s*SELECT\s+", RegexOptions.IgnoreCase)
                Dim src As Match = Regex.Match(sql, "\bFROM\s+(""[^""]+""|\[[^\]]+\]|\w+)(\s+(AS\s+)?\w+)?\s*(\bWHERE\b|\bORDER\b|\bLIMIT\b|;|$)", RegexOptions.IgnoreCase)
                ' Only a query on one table can be written back in this stub; any JOIN makes the
                ' recordset read-only here, while Jet also updates many join dynasets, such as a
                ' one-to-many join.
                If head.Success AndAlso src.Success AndAlso Not Regex.IsMatch(sql, "\b(JOIN|UNION|DISTINCT|GROUP\s+BY)\b|\b(COUNT|SUM|MIN|MAX|AVG)\s*\(", RegexOptions.IgnoreCase) Then
                    rs.mTable = TableName(conn, src.Groups(1).Value.Trim(""""c, "["c, "]"c))
                    If rs.mTable IsNot Nothing Then
                        Try
                            rs.Load(conn, Command(conn, head.Value & "rowid, " & sql.Substring(head.Length), values), True)
                            Return rs
                        Catch ex As SqliteException
                            rs.mTable = Nothing
                        End Try
                    End If
                End If
                rs.Load(conn, Command(conn, sql, values), False)
            End Using
            Return rs
        End Function

        Private Shared Function Command(ByVal conn As SqliteConnection, ByVal sql As String, ByVal values As Dictionary(Of String, Object)) As SqliteCommand
            Dim cmd As New SqliteCommand(sql, conn)
            If values IsNot Nothing Then
                For Each v As KeyValuePair(Of String, Object) In values
                    cmd.Parameters.Add(New SqliteParameter("@" & v.Key, v.Value))
                Next
            End If
            Return cmd
        End Function

        ' The table's name as stored, found without regard to case; Nothing when there is none.
        Friend Shared Function TableName(ByVal conn As SqliteConnection, ByVal name As String) As String
            Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name = @n COLLATE NOCASE", conn)
                cmd.Parameters.AddWithValue("@n", name)
                Dim found As Object = cmd.ExecuteScalar()
                If found Is Nothing OrElse IsDBNull(found) Then Return Nothing
                Return CStr(found)
            End Using
        End Function

        ' A stored value as DAO hands it out: GUIDs as "{guid {XXXXXXXX-...}}", the rest as OLE DB does.
        Friend Shared Function ToDao(ByVal stored As Object, ByVal declaredType As String) As Object
            Dim v As Object = JetSql.FromStore(stored, declaredType)
            If TypeOf v Is Guid Then Return "{guid {" & v.ToString().ToUpperInvariant() & "}}"
            Return v
        End Function

        Private Sub Load(ByVal conn As SqliteConnection, ByVal cmd As SqliteCommand, ByVal withIds As Boolean)
            Dim first As Integer = If(withIds, 1, 0)
            mRows.Clear()
            mIds.Clear()
            mDeleted.Clear()
            Using cmd
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    Dim n As Integer = r.FieldCount - first
                    ReDim mNames(n - 1)
                    ReDim mTypes(n - 1)
                    ReDim mWritable(n - 1)
                    Dim seen As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
                    For i As Integer = 0 To n - 1
                        ' SQLite numbers a name repeated within a parenthesized join ("ID:1"); Jet keeps the name.
                        mNames(i) = Regex.Replace(r.GetName(i + first), ":\d+$", "")
                        mTypes(i) = r.GetDataTypeName(i + first)
                        seen(mNames(i)) = If(seen.ContainsKey(mNames(i)), seen(mNames(i)), 0) + 1
                    Next
                    ' As in Jet, a name that several tables of a join give is written Table.Field.
                    If seen.Count < n Then
                        Dim schema As System.Data.DataTable = r.GetSchemaTable()
                        For i As Integer = 0 To n - 1
                            Dim table As Object = schema.Rows(i + first)("BaseTableName")
                            If seen(mNames(i)) > 1 AndAlso Not IsDBNull(table) AndAlso CStr(table) <> "" Then mNames(i) = CStr(table) & "." & mNames(i)
                        Next
                    End If
                    While r.Read()
                        Dim row(n - 1) As Object
                        For i As Integer = 0 To n - 1
                            row(i) = ToDao(r.GetValue(i + first), mTypes(i))
                        Next
                        mRows.Add(row)
                        mIds.Add(If(withIds AndAlso Not r.IsDBNull(0), r.GetInt64(0), -1))
                        mDeleted.Add(False)
                    End While
                End Using
            End Using
            If mTable IsNot Nothing Then
                ' Only the table's own columns are written back, with the table's declared types.
                Dim cols As Dictionary(Of String, String) = TableColumns(conn, mTable)
                For i As Integer = 0 To mNames.Length - 1
                    mWritable(i) = cols.ContainsKey(mNames(i))
                    If mWritable(i) Then mTypes(i) = cols(mNames(i))
                Next
            End If
            mLive = mRows.Count
            mPos = 0
            mMode = 0
            mFields = New Fields(Me, mNames, mTypes)
        End Sub

        ' The Jet type of a column without a declared type (an expression), from its first value.
        Friend Function ValueType(ByVal i As Integer) As String
            For Each row As Object() In mRows
                Select Case System.Type.GetTypeCode(row(i).GetType())
                    Case TypeCode.DBNull : Continue For
                    Case TypeCode.Boolean : Return "YESNO"
                    Case TypeCode.DateTime : Return "DATETIME"
                    Case TypeCode.Int32, TypeCode.Int64 : Return "LONG"
                    Case TypeCode.Double : Return "DOUBLE"
                    Case TypeCode.Decimal : Return "CURRENCY"
                    Case TypeCode.Object : Return "LONGBINARY"
                End Select
                Exit For
            Next
            Return "TEXT"
        End Function

        ' Column name -> declared type, names compared without regard to case.
        Friend Shared Function TableColumns(ByVal conn As SqliteConnection, ByVal table As String) As Dictionary(Of String, String)
            Dim cols As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using cmd As New SqliteCommand("PRAGMA table_info(""" & table & """)", conn)
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        cols(CStr(r("name"))) = CStr(r("type"))
                    End While
                End Using
            End Using
            Return cols
        End Function

        Public ReadOnly Property Name() As String
            Get
                Return mName
            End Get
        End Property

        Public ReadOnly Property Fields() As Fields
            Get
                Return mFields
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                Return mFields(Index)
            End Get
        End Property

        Public ReadOnly Property RecordCount() As Integer
            Get
                ' The count here is exact from opening and drops on each Delete; in DAO a
                ' dynaset's RecordCount counts only the rows reached so far, until MoveLast.
                Return mLive
            End Get
        End Property

        Public ReadOnly Property BOF() As Boolean
            Get
                Return mPos < 0 OrElse (mLive = 0 AndAlso mPos >= mRows.Count)
            End Get
        End Property

        Public ReadOnly Property EOF() As Boolean
            Get
                Return mPos >= mRows.Count OrElse (mLive = 0 AndAlso mPos < 0)
            End Get
        End Property

        Public ReadOnly Property NoMatch() As Boolean
            Get
                Return mNoMatch
            End Get
        End Property

        Private Sub CheckCurrent()
            ' A deleted current row raises 3021 here; DAO raises 3167, Record is deleted, when a
            ' deleted record's fields are read or it is edited.
            If mPos < 0 OrElse mPos >= mRows.Count OrElse mDeleted(mPos) Then Throw NoCurrentRecord()
        End Sub

        ' The first row not deleted from i on, going by stepBy; -1 or Count when there is none.
        Private Function NextLive(ByVal i As Integer, ByVal stepBy As Integer) As Integer
            While i >= 0 AndAlso i < mRows.Count AndAlso mDeleted(i)
                i += stepBy
            End While
            Return i
        End Function

        ' Moving drops an unfinished Edit or AddNew. An empty recordset has no first or last row;
        ' once all its rows are deleted, MoveFirst and MoveLast leave it at BOF and EOF.
        Public Sub MoveFirst()
            mMode = 0
            If mRows.Count = 0 Then Throw NoCurrentRecord()
            mPos = NextLive(0, 1)
        End Sub

        Public Sub MoveLast(Optional ByVal Options As Integer = 0)
            mMode = 0
            If mRows.Count = 0 Then Throw NoCurrentRecord()
            mPos = NextLive(mRows.Count - 1, -1)
            If mPos < 0 Then mPos = mRows.Count
        End Sub

        Public Sub MoveNext()
            mMode = 0
            If EOF Then Throw NoCurrentRecord()
            mPos = NextLive(mPos + 1, 1)
        End Sub

        Public Sub MovePrevious()
            mMode = 0
            If BOF Then Throw NoCurrentRecord()
            mPos = NextLive(mPos - 1, -1)
        End Sub

        Friend Function GetValue(ByVal i As Integer) As Object
            If mMode <> 0 Then Return mBuffer(i)
            CheckCurrent()
            Return mRows(mPos)(i)
        End Function

        Friend Sub SetValue(ByVal i As Integer, ByVal value As Object)
            If mMode = 0 Then Throw DaoError(3020, "Update or CancelUpdate without AddNew or Edit.")
            If TypeOf value Is Field Then value = CType(value, Field).Value
            mBuffer(i) = ToDao(JetSql.ToStore(value, mTypes(i)), mTypes(i))
            mDirty(i) = True
        End Sub

        Private Sub CheckWritable()
            If mTable Is Nothing Then Throw DaoError(3027, "Cannot update. Database or object is read-only.")
        End Sub

        Public Sub Edit()
            CheckWritable()
            CheckCurrent()
            mBuffer = CType(mRows(mPos).Clone(), Object())
            ReDim mDirty(mNames.Length - 1)
            mMode = 1
        End Sub

        ' As in Jet, the new row shows the columns' default values, and its AutoNumber is assigned here.
        Public Sub AddNew()
            CheckWritable()
            ReDim mBuffer(mNames.Length - 1)
            ReDim mDirty(mNames.Length - 1)
            Using conn As SqliteConnection = mDb.Connect()
                Dim defaults As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Using cmd As New SqliteCommand("SELECT name, dflt_value FROM pragma_table_info(@t) WHERE dflt_value IS NOT NULL", conn)
                    cmd.Parameters.AddWithValue("@t", mTable)
                    Using r As SqliteDataReader = cmd.ExecuteReader()
                        While r.Read()
                            defaults(r.GetString(0)) = r.GetString(1)
                        End While
                    End Using
                End Using
                For i As Integer = 0 To mNames.Length - 1
                    mBuffer(i) = DBNull.Value
                    If Not mWritable(i) Then Continue For
                    If mTypes(i).ToUpperInvariant().StartsWith("COUNTER") Then
                        mBuffer(i) = JetSql.NextCounter(conn, mTable, mNames(i))
                        mDirty(i) = True
                    ElseIf defaults.ContainsKey(mNames(i)) Then
                        ' Stored as shown, so a GenGUID() default keeps the value read at AddNew.
                        Using cmd As New SqliteCommand("SELECT " & defaults(mNames(i)), conn)
                            mBuffer(i) = ToDao(cmd.ExecuteScalar(), mTypes(i))
                        End Using
                        mDirty(i) = True
                    End If
                Next
            End Using
            mMode = 2
        End Sub

        Public Sub CancelUpdate(Optional ByVal UpdateType As Integer = 1)
            mMode = 0
        End Sub

        ' Writes the Edit or AddNew buffer to the table and reads the row back. A new row goes to the
        ' end of the recordset; the current row stays the one current before AddNew.
        Public Sub Update(Optional ByVal UpdateType As Integer = 1, Optional ByVal Force As Boolean = False)
            If mMode = 0 Then Throw DaoError(3020, "Update or CancelUpdate without AddNew or Edit.")
            Dim cols As New List(Of String)
            Dim values As New List(Of Object)
            For i As Integer = 0 To mNames.Length - 1
                If mDirty(i) AndAlso mWritable(i) Then
                    cols.Add("""" & mNames(i) & """")
                    values.Add(JetSql.ToStore(mBuffer(i), mTypes(i)))
                End If
            Next
            Using conn As SqliteConnection = mDb.Connect()
                Dim sql As String
                Dim id As Long
                If mMode = 2 Then
                    If cols.Count = 0 Then
                        sql = "INSERT INTO """ & mTable & """ DEFAULT VALUES"
                    Else
                        sql = "INSERT INTO """ & mTable & """ (" & String.Join(", ", cols.ToArray()) & ") VALUES (?" & New String(","c, cols.Count - 1).Replace(",", ", ?") & ")"
                    End If
                    RunStore(conn, sql, values)
                    Using cmd As New SqliteCommand("SELECT last_insert_rowid()", conn)
                        id = CLng(cmd.ExecuteScalar())
                    End Using
                Else
                    id = mIds(mPos)
                    If cols.Count > 0 Then
                        sql = "UPDATE """ & mTable & """ SET " & String.Join(" = ?, ", cols.ToArray()) & " = ? WHERE rowid = ?"
                        values.Add(id)
                        RunStore(conn, sql, values)
                    End If
                End If
                Dim row As Object() = CType(mBuffer.Clone(), Object())
                Using cmd As New SqliteCommand("SELECT * FROM """ & mTable & """ WHERE rowid = " & id, conn)
                    Using r As SqliteDataReader = cmd.ExecuteReader()
                        If r.Read() Then
                            For i As Integer = 0 To mNames.Length - 1
                                If mWritable(i) Then row(i) = ToDao(r.GetValue(r.GetOrdinal(mNames(i))), mTypes(i))
                            Next
                        End If
                    End Using
                End Using
                If mMode = 2 Then
                    Dim atEnd As Boolean = mPos >= mRows.Count
                    mRows.Add(row)
                    mIds.Add(id)
                    mDeleted.Add(False)
                    mLive += 1
                    If atEnd Then mPos = mRows.Count
                Else
                    mRows(mPos) = row
                End If
            End Using
            mMode = 0
        End Sub

        Private Shared Sub RunStore(ByVal conn As SqliteConnection, ByVal sql As String, ByVal values As List(Of Object))
            Using cmd As New SqliteCommand(sql, conn)
                For Each v As Object In values
                    cmd.Parameters.Add(New SqliteParameter With {.Value = If(v Is Nothing, DBNull.Value, v)})
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ' Deletes the current row from the table; it stays current, with no record to read.
        Public Sub Delete()
            CheckWritable()
            CheckCurrent()
            mMode = 0
            Using conn As SqliteConnection = mDb.Connect()
                RunStore(conn, "DELETE FROM """ & mTable & """ WHERE rowid = ?", New List(Of Object)(New Object() {mIds(mPos)}))
            End Using
            mDeleted(mPos) = True
            mLive -= 1
        End Sub

        ' Finds the first (or next) row that meets a Jet criteria string, through the table itself.
        Public Sub FindFirst(ByVal Criteria As String)
            Find(Criteria, 0)
        End Sub

        Public Sub FindNext(ByVal Criteria As String)
            Find(Criteria, mPos + 1)
        End Sub

        Private Sub Find(ByVal criteria As String, ByVal start As Integer)
            ' Find needs a writable recordset in this stub: a read-only query result raises 3027,
            ' and a table-type recordset is searched. In DAO the Find methods work on read-only
            ' dynasets and snapshots, and they raise 3251 on a table-type recordset, which uses
            ' Seek.
            CheckWritable()
            mMode = 0
            Dim hits As New HashSet(Of Long)
            Using conn As SqliteConnection = mDb.Connect()
                Using cmd As SqliteCommand = JetSql.NewCommand(conn, "SELECT rowid FROM [" & mTable & "] WHERE " & criteria)
                    Using r As SqliteDataReader = cmd.ExecuteReader()
                        While r.Read()
                            hits.Add(r.GetInt64(0))
                        End While
                    End Using
                End Using
            End Using
            For i As Integer = Math.Max(start, 0) To mRows.Count - 1
                If Not mDeleted(i) AndAlso hits.Contains(mIds(i)) Then
                    mPos = i
                    mNoMatch = False
                    Exit Sub
                End If
            Next
            mNoMatch = True
        End Sub

        ' Setting the index of a table-type recordset orders its rows by that index's columns and
        ' moves to the first row. An index is found by its name, else by a column of that name.
        Public Property Index() As String
            Get
                Return mIndex
            End Get
            Set(ByVal value As String)
                ' Index works on any writable recordset here; in DAO only a table-type recordset
                ' has an Index, and setting it on a dynaset raises 3251.
                CheckWritable()
                Using conn As SqliteConnection = mDb.Connect()
                    Dim cols As List(Of String) = Indexes.IndexColumns(conn, mTable, value)
                    If cols Is Nothing Then Throw DaoError(3800, "'" & value & "' is not an index in this table.")
                    Dim order As New List(Of String)
                    For Each c As String In cols
                        order.Add("""" & c & """")
                    Next
                    Load(conn, New SqliteCommand("SELECT rowid, * FROM """ & mTable & """ ORDER BY " & String.Join(", ", order.ToArray()), conn), True)
                End Using
                mIndex = value
            End Set
        End Property

        ''' <summary>
        ''' After Close, reading a field raises 3021, No current record; DAO raises 3420, Object
        ''' invalid or no longer set, for a closed recordset.
        ''' </summary>
        Public Sub Close()
            mDb = Nothing
            mRows.Clear()
            mIds.Clear()
            mDeleted.Clear()
            mLive = 0
            mMode = 0
        End Sub
    End Class

    ' A recordset's field (bound to its row) or a schema field (TableDef, Index, Relation).
    Public Class Field
        Private mOwner As Recordset
        Private mOrdinal As Integer
        Private mName As String
        Private mValue As Object = DBNull.Value
        Private mType As Short = DataTypeEnum.dbText
        Private mSize As Integer
        Private mAllowZeroLength As Boolean
        Private mRequired As Boolean
        Private mAttributes As Integer
        Private mForeignName As String
        Private mDefaultValue As Object

        Public Sub New()
        End Sub

        Friend Sub New(ByVal owner As Recordset, ByVal ordinal As Integer, ByVal name As String)
            mOwner = owner
            mOrdinal = ordinal
            mName = name
        End Sub

        Public Property Value() As Object
            Get
                If mOwner IsNot Nothing Then Return mOwner.GetValue(mOrdinal)
                Return mValue
            End Get
            Set(ByVal v As Object)
                If mOwner IsNot Nothing Then
                    mOwner.SetValue(mOrdinal, v)
                Else
                    mValue = v
                End If
            End Set
        End Property

        Public Property Name() As String
            Get
                Return mName
            End Get
            Set(ByVal v As String)
                mName = v
            End Set
        End Property

        ' An integral DAO type code (DataTypeEnum's values), as the code compares and converts it.
        Public Property [Type]() As Short
            Get
                Return mType
            End Get
            Set(ByVal v As Short)
                mType = v
            End Set
        End Property

        Public Property Size() As Integer
            Get
                Return mSize
            End Get
            Set(ByVal v As Integer)
                mSize = v
            End Set
        End Property

        Public Property AllowZeroLength() As Boolean
            Get
                Return mAllowZeroLength
            End Get
            Set(ByVal v As Boolean)
                mAllowZeroLength = v
            End Set
        End Property

        Public Property Required() As Boolean
            Get
                Return mRequired
            End Get
            Set(ByVal v As Boolean)
                mRequired = v
            End Set
        End Property

        Public Property Attributes() As Integer
            Get
                Return mAttributes
            End Get
            Set(ByVal v As Integer)
                mAttributes = v
            End Set
        End Property

        Public Property ForeignName() As String
            Get
                Return mForeignName
            End Get
            Set(ByVal v As String)
                mForeignName = v
            End Set
        End Property

        Public Property DefaultValue() As Object
            Get
                Return mDefaultValue
            End Get
            Set(ByVal v As Object)
                mDefaultValue = v
            End Set
        End Property

        Public ReadOnly Property OrdinalPosition() As Integer
            Get
                Return mOrdinal
            End Get
        End Property
    End Class

    ' The Fields of a recordset, TableDef, Index or Relation; found by name (any case) or position.
    Public Class Fields
        Implements IEnumerable
        Private mList As New List(Of Field)
        Private mTable As TableDef

        ' As in DAO, each field reports its column's type; an expression's, the type of its first value.
        Friend Sub New(ByVal owner As Recordset, ByVal names As String(), ByVal types As String())
            For i As Integer = 0 To names.Length - 1
                mList.Add(TableDef.FieldOf(names(i), If(types(i) <> "", types(i), owner.ValueType(i)), New Field(owner, i, names(i))))
            Next
        End Sub

        Friend Sub New(ByVal table As TableDef)
            mTable = table
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                If TypeOf Index Is String Then
                    For Each f As Field In mList
                        If String.Equals(f.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return f
                    Next
                    Throw ItemNotFound()
                End If
                Dim i As Integer = CInt(Index)
                If i < 0 OrElse i >= mList.Count Then Throw ItemNotFound()
                Return mList(i)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return mList.Count
            End Get
        End Property

        ' On a TableDef that is in a database, Append adds the column to its table.
        Public Sub Append(ByVal [Object] As Field)
            If mTable IsNot Nothing Then mTable.AddColumn([Object])
            mList.Add([Object])
        End Sub

        Friend Sub Add(ByVal f As Field)
            mList.Add(f)
        End Sub

        Public Sub Delete(ByVal Name As String)
            ' Delete only drops the field from the list in this stub; in DAO, deleting a field of
            ' a TableDef that is in the database also removes the column from its table.
            mList.Remove(Item(Name))
        End Sub

        ''' <summary>
        ''' The body is empty here; in DAO, Refresh rereads the collection so that it shows changes
        ''' to the database's schema.
        ''' </summary>
        Public Sub Refresh()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

End Namespace
