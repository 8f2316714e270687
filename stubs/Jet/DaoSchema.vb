' Stand-in for DAO's schema and query objects (Microsoft DAO 3.6): TableDefs, Indexes and Relations
' read from the SQLite schema of the Jet stand-in, Jet DDL through TableDefs/Fields/Indexes.Append,
' and QueryDefs with PARAMETERS.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite
Imports JetStandIn

Namespace Global.DAO

    ' The tables of a database, in name order; tables named MSys* are not listed.
    Public Class TableDefs
        Implements IEnumerable
        Private mDb As Database
        Private mList As New List(Of TableDef)

        Friend Sub New(ByVal db As Database)
            mDb = db
            Using conn As SqliteConnection = db.Connect()
                ' Tables whose names start with MSys are left out, whereas DAO's TableDefs also
                ' lists the MSys system tables.
                Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'MSys%' AND name NOT LIKE 'sqlite%' ORDER BY name COLLATE NOCASE", conn)
                    Using r As SqliteDataReader = cmd.ExecuteReader()
                        While r.Read()
                            mList.Add(New TableDef(db, r.GetString(0)))
                        End While
                    End Using
                End Using
            End Using
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As TableDef
            Get
                If TypeOf Index Is String Then
                    For Each td As TableDef In mList
                        If String.Equals(td.Name, Unbracket(CStr(Index)), StringComparison.OrdinalIgnoreCase) Then Return td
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

        ' Creates the table of a new TableDef, with its fields and indexes, in Jet DDL.
        Public Sub Append(ByVal [Object] As TableDef)
            Dim cols As New List(Of String)
            For Each f As Field In [Object].Fields
                cols.Add(Bracket(f.Name) & " " & TableDef.JetType(f))
            Next
            Using conn As SqliteConnection = mDb.Connect()
                JetSql.Execute(conn, "CREATE TABLE " & Bracket([Object].Name) & " (" & String.Join(", ", cols.ToArray()) & ")")
                For Each idx As Index In [Object].Indexes
                    Indexes.CreateIndex(conn, [Object].Name, idx)
                Next
            End Using
            [Object].Attach(mDb)
            mList.Add([Object])
            mDb.SchemaChanged()
        End Sub

        Public Sub Delete(ByVal Name As String)
            Dim td As TableDef = Item(Name)
            Using conn As SqliteConnection = mDb.Connect()
                JetSql.Execute(conn, "DROP TABLE " & Bracket(td.Name))
            End Using
            mList.Remove(td)
            mDb.SchemaChanged()
        End Sub

        ''' <summary>
        ''' Empty body: the list changes only through this object's Append and Delete, whereas DAO's
        ''' Refresh re-reads the tables from the database.
        ''' </summary>
        Public Sub Refresh()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    Public Class TableDef
        Private mDb As Database
        Private mName As String
        Private mFields As Fields
        Private mIndexes As Indexes

        Public Sub New()
            mFields = New Fields(Me)
            mIndexes = New Indexes(Me)
        End Sub

        Friend Sub New(ByVal db As Database, ByVal name As String)
            mDb = db
            mName = name
        End Sub

        Friend Sub Attach(ByVal db As Database)
            mDb = db
        End Sub

        Friend ReadOnly Property Db() As Database
            Get
                Return mDb
            End Get
        End Property

        Public Property Name() As String
            Get
                Return mName
            End Get
            Set(ByVal value As String)
                If mDb IsNot Nothing Then
                    Using conn As SqliteConnection = mDb.Connect()
                        JetSql.Execute(conn, "ALTER TABLE " & Bracket(mName) & " RENAME TO " & Bracket(value))
                    End Using
                    mDb.SchemaChanged()
                End If
                mName = value
            End Set
        End Property

        ' The table's columns, with their DAO type code, size, Required and AutoNumber attribute.
        Public ReadOnly Property Fields() As Fields
            Get
                If mFields Is Nothing Then
                    mFields = New Fields(Me)
                    Using conn As SqliteConnection = mDb.Connect()
                        Using cmd As New SqliteCommand("PRAGMA table_info(""" & mName & """)", conn)
                            Using r As SqliteDataReader = cmd.ExecuteReader()
                                While r.Read()
                                    Dim f As Field = FieldOf(CStr(r("name")), CStr(r("type")))
                                    f.Required = CLng(r("notnull")) <> 0
                                    If Not IsDBNull(r("dflt_value")) Then f.DefaultValue = CStr(r("dflt_value"))
                                    mFields.Add(f)
                                End While
                            End Using
                        End Using
                    End Using
                End If
                Return mFields
            End Get
        End Property

        Public ReadOnly Property Indexes() As Indexes
            Get
                If mIndexes Is Nothing Then mIndexes = Indexes.Read(Me)
                Return mIndexes
            End Get
        End Property

        Public Function CreateField(Optional ByVal Name As Object = Nothing, Optional ByVal Type As Object = Nothing, Optional ByVal Size As Object = Nothing) As Field
            Dim f As New Field
            If Name IsNot Nothing Then f.Name = CStr(Name)
            If Type IsNot Nothing Then f.Type = CShort(Type)
            If Size IsNot Nothing Then f.Size = CInt(Size)
            Return f
        End Function

        Public Function CreateIndex(Optional ByVal Name As Object = Nothing) As Index
            Dim idx As New Index
            If Name IsNot Nothing Then idx.Name = CStr(Name)
            Return idx
        End Function

        Friend Sub AddColumn(ByVal f As Field)
            If mDb Is Nothing Then Exit Sub
            Using conn As SqliteConnection = mDb.Connect()
                JetSql.Execute(conn, "ALTER TABLE " & Bracket(mName) & " ADD COLUMN " & Bracket(f.Name) & " " & JetType(f))
            End Using
        End Sub

        ' A field (a new one unless given) described by a declared Jet type such as TEXT(50), LONG, COUNTER or YESNO.
        Friend Shared Function FieldOf(ByVal name As String, ByVal declared As String, Optional ByVal f As Field = Nothing) As Field
            If f Is Nothing Then f = New Field
            f.Name = name
            Dim m As Match = Regex.Match(declared.ToUpperInvariant(), "^\s*(\w+)\s*(\(\s*(\d+))?")
            Dim size As Integer = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
            Select Case m.Groups(1).Value
                Case "TEXT", "VARCHAR", "CHAR", "CHARACTER", "STRING", "NVARCHAR", "NCHAR", "ALPHANUMERIC"
                    f.Type = DataTypeEnum.dbText
                    f.Size = If(size > 0, size, 255)
                    f.AllowZeroLength = True
                Case "MEMO", "LONGTEXT", "NOTE", "NTEXT", "LONGCHAR"
                    f.Type = DataTypeEnum.dbMemo
                    f.AllowZeroLength = True
                Case "COUNTER", "AUTOINCREMENT", "IDENTITY"
                    f.Type = DataTypeEnum.dbLong
                    f.Size = 4
                    f.Attributes = FieldAttributeEnum.dbFixedField Or FieldAttributeEnum.dbAutoIncrField
                Case "LONG", "INTEGER", "INT", "INT4"
                    f.Type = DataTypeEnum.dbLong
                    f.Size = 4
                Case "SHORT", "SMALLINT", "INT2"
                    f.Type = DataTypeEnum.dbInteger
                    f.Size = 2
                Case "BYTE", "TINYINT", "INT1"
                    f.Type = DataTypeEnum.dbByte
                    f.Size = 1
                Case "SINGLE", "REAL", "FLOAT4"
                    f.Type = DataTypeEnum.dbSingle
                    f.Size = 4
                Case "DOUBLE", "FLOAT", "FLOAT8", "NUMBER"
                    f.Type = DataTypeEnum.dbDouble
                    f.Size = 8
                Case "CURRENCY", "MONEY"
                    f.Type = DataTypeEnum.dbCurrency
                    f.Size = 8
                Case "DATETIME", "DATE", "TIME", "TIMESTAMP"
                    f.Type = DataTypeEnum.dbDate
                    f.Size = 8
                Case "YESNO", "BIT", "BOOLEAN", "LOGICAL", "LOGICAL1"
                    f.Type = DataTypeEnum.dbBoolean
                    f.Size = 1
                Case "GUID", "UNIQUEIDENTIFIER"
                    f.Type = DataTypeEnum.dbGUID
                    f.Size = 16
                Case "LONGBINARY", "OLEOBJECT", "IMAGE", "GENERAL", "BLOB"
                    f.Type = DataTypeEnum.dbLongBinary
                Case "BINARY", "VARBINARY"
                    f.Type = DataTypeEnum.dbBinary
                    f.Size = size
                Case "DECIMAL", "NUMERIC", "DEC"
                    f.Type = DataTypeEnum.dbDecimal
                    f.Size = 16
            End Select
            Return f
        End Function

        ' The Jet DDL type of a field made with CreateField.
        Friend Shared Function JetType(ByVal f As Field) As String
            Select Case CInt(f.Type)
                Case DataTypeEnum.dbBoolean : Return "YESNO"
                Case DataTypeEnum.dbByte : Return "BYTE"
                Case DataTypeEnum.dbInteger : Return "SHORT"
                Case DataTypeEnum.dbLong, DataTypeEnum.dbBigInt
                    Return If((f.Attributes And FieldAttributeEnum.dbAutoIncrField) <> 0, "COUNTER", "LONG")
                Case DataTypeEnum.dbCurrency : Return "CURRENCY"
                Case DataTypeEnum.dbSingle : Return "SINGLE"
                Case DataTypeEnum.dbDouble, DataTypeEnum.dbFloat : Return "DOUBLE"
                Case DataTypeEnum.dbDate, DataTypeEnum.dbTime, DataTypeEnum.dbTimeStamp : Return "DATETIME"
                Case DataTypeEnum.dbBinary, DataTypeEnum.dbVarBinary : Return "BINARY(" & If(f.Size > 0, f.Size, 255) & ")"
                Case DataTypeEnum.dbLongBinary : Return "LONGBINARY"
                Case DataTypeEnum.dbMemo : Return "MEMO"
                Case DataTypeEnum.dbGUID : Return "GUID"
                Case DataTypeEnum.dbDecimal, DataTypeEnum.dbNumeric : Return "DECIMAL"
                Case Else : Return "TEXT(" & If(f.Size > 0, f.Size, 255) & ")"
            End Select
        End Function
    End Class

    Public Class Index
        Private mName As String
        Private mPrimary, mUnique, mRequired, mIgnoreNulls, mClustered, mForeign As Boolean
        Private mFields As New Fields(CType(Nothing, TableDef))

        Public Property Name() As String
            Get
                Return mName
            End Get
            Set(ByVal value As String)
                mName = value
            End Set
        End Property

        Public Property Primary() As Boolean
            Get
                Return mPrimary
            End Get
            Set(ByVal value As Boolean)
                mPrimary = value
            End Set
        End Property

        Public Property Unique() As Boolean
            Get
                Return mUnique
            End Get
            Set(ByVal value As Boolean)
                mUnique = value
            End Set
        End Property

        Public Property Required() As Boolean
            Get
                Return mRequired
            End Get
            Set(ByVal value As Boolean)
                mRequired = value
            End Set
        End Property

        Public Property IgnoreNulls() As Boolean
            Get
                Return mIgnoreNulls
            End Get
            Set(ByVal value As Boolean)
                mIgnoreNulls = value
            End Set
        End Property

        Public Property Clustered() As Boolean
            Get
                Return mClustered
            End Get
            Set(ByVal value As Boolean)
                mClustered = value
            End Set
        End Property

        Public ReadOnly Property Foreign() As Boolean
            Get
                ' Always False in this stub, since nothing sets mForeign; in DAO it is True for an
                ' index that represents a foreign key.
                Return mForeign
            End Get
        End Property

        Public ReadOnly Property Fields() As Fields
            Get
                Return mFields
            End Get
        End Property

        Public Function CreateField(Optional ByVal Name As Object = Nothing, Optional ByVal Type As Object = Nothing, Optional ByVal Size As Object = Nothing) As Field
            Dim f As New Field
            If Name IsNot Nothing Then f.Name = CStr(Name)
            Return f
        End Function
    End Class

    ' A table's indexes (Jet's index names are per table: SQLite's index "table.name"). The primary
    ' key is the index "PrimaryKey".
    Public Class Indexes
        Implements IEnumerable
        Private mTable As TableDef
        Private mList As New List(Of Index)

        Friend Sub New(ByVal table As TableDef)
            mTable = table
        End Sub

        Friend Shared Function Read(ByVal table As TableDef) As Indexes
            Dim result As New Indexes(table)
            Using conn As SqliteConnection = table.Db.Connect()
                Dim pk As New Index With {.Name = "PrimaryKey", .Primary = True, .Unique = True, .Required = True}
                Using cmd As New SqliteCommand("PRAGMA table_info(""" & table.Name & """)", conn)
                    Using r As SqliteDataReader = cmd.ExecuteReader()
                        While r.Read()
                            If CLng(r("pk")) > 0 Then pk.Fields.Add(pk.CreateField(CStr(r("name"))))
                        End While
                    End Using
                End Using
                If pk.Fields.Count > 0 Then result.mList.Add(pk)
                For Each entry As KeyValuePair(Of String, Boolean) In IndexList(conn, table.Name)
                    If entry.Key.StartsWith("sqlite_autoindex_") Then Continue For
                    Dim idx As New Index With {.Name = entry.Key.Substring(entry.Key.IndexOf("."c) + 1), .Unique = entry.Value}
                    For Each c As String In IndexInfo(conn, entry.Key)
                        idx.Fields.Add(idx.CreateField(c))
                    Next
                    result.mList.Add(idx)
                Next
            End Using
            Return result
        End Function

        Private Shared Function IndexList(ByVal conn As SqliteConnection, ByVal table As String) As List(Of KeyValuePair(Of String, Boolean))
            Dim list As New List(Of KeyValuePair(Of String, Boolean))
            Using cmd As New SqliteCommand("PRAGMA index_list(""" & table & """)", conn)
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        list.Add(New KeyValuePair(Of String, Boolean)(CStr(r("name")), CLng(r("unique")) <> 0))
                    End While
                End Using
            End Using
            Return list
        End Function

        Private Shared Function IndexInfo(ByVal conn As SqliteConnection, ByVal index As String) As List(Of String)
            Dim cols As New List(Of String)
            Using cmd As New SqliteCommand("PRAGMA index_info(""" & index & """)", conn)
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        cols.Add(CStr(r("name")))
                    End While
                End Using
            End Using
            Return cols
        End Function

        ' The columns of the table's index called name (table.name in SQLite), else of its column of
        ' that name; Nothing when there is neither.
        Friend Shared Function IndexColumns(ByVal conn As SqliteConnection, ByVal table As String, ByVal name As String) As List(Of String)
            For Each entry As KeyValuePair(Of String, Boolean) In IndexList(conn, table)
                If String.Equals(entry.Key, name, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(entry.Key, table & "." & name, StringComparison.OrdinalIgnoreCase) Then Return IndexInfo(conn, entry.Key)
            Next
            Dim cols As Dictionary(Of String, String) = Recordset.TableColumns(conn, table)
            If String.Equals(name, "PrimaryKey", StringComparison.OrdinalIgnoreCase) Then
                Dim pk As New List(Of String)
                Using cmd As New SqliteCommand("SELECT name FROM pragma_table_info(@t) WHERE pk > 0 ORDER BY pk", conn)
                    cmd.Parameters.AddWithValue("@t", table)
                    Using r As SqliteDataReader = cmd.ExecuteReader()
                        While r.Read()
                            pk.Add(r.GetString(0))
                        End While
                    End Using
                End Using
                If pk.Count > 0 Then Return pk
            End If
            For Each c As String In cols.Keys
                If String.Equals(c, name, StringComparison.OrdinalIgnoreCase) Then Return New List(Of String)(New String() {c})
            Next
            Return Nothing
        End Function

        Friend Shared Sub CreateIndex(ByVal conn As SqliteConnection, ByVal table As String, ByVal idx As Index)
            Dim cols As New List(Of String)
            For Each f As Field In idx.Fields
                cols.Add(Bracket(f.Name))
            Next
            ' Primary only adds UNIQUE, with no PRIMARY KEY, and Required, IgnoreNulls and
            ' Clustered are not used; in DAO, appending an index with Primary set makes it the
            ' table's primary key.
            JetSql.Execute(conn, "CREATE " & If(idx.Unique OrElse idx.Primary, "UNIQUE ", "") & "INDEX " & Bracket(idx.Name) & " ON " & Bracket(table) & " (" & String.Join(", ", cols.ToArray()) & ")")
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As Index
            Get
                If TypeOf Index Is String Then
                    For Each idx As Index In mList
                        If String.Equals(idx.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return idx
                    Next
                    Throw ItemNotFound()
                End If
                ' An integer out of range throws List's ArgumentOutOfRangeException, not the
                ' item-not-found error (3265) that DAO raises and that TableDefs.Item gives here.
                Return mList(CInt(Index))
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public Sub Append(ByVal [Object] As Index)
            If mTable.Db IsNot Nothing Then
                Using conn As SqliteConnection = mTable.Db.Connect()
                    CreateIndex(conn, mTable.Name, [Object])
                End Using
            End If
            mList.Add([Object])
        End Sub

        Public Sub Delete(ByVal Name As String)
            Dim idx As Index = Item(Name)
            If mTable.Db IsNot Nothing Then
                Using conn As SqliteConnection = mTable.Db.Connect()
                    JetSql.Execute(conn, "DROP INDEX " & Bracket(idx.Name) & " ON " & Bracket(mTable.Name))
                End Using
            End If
            mList.Remove(idx)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    Public Class Relation
        Private mName, mTable, mForeignTable As String
        Private mAttributes As Integer
        Private mFields As New Fields(CType(Nothing, TableDef))

        Public Property Name() As String
            Get
                Return mName
            End Get
            Set(ByVal value As String)
                mName = value
            End Set
        End Property

        Public Property Table() As String
            Get
                Return mTable
            End Get
            Set(ByVal value As String)
                mTable = value
            End Set
        End Property

        Public Property ForeignTable() As String
            Get
                Return mForeignTable
            End Get
            Set(ByVal value As String)
                mForeignTable = value
            End Set
        End Property

        Public Property Attributes() As Integer
            Get
                Return mAttributes
            End Get
            Set(ByVal value As Integer)
                mAttributes = value
            End Set
        End Property

        Public ReadOnly Property Fields() As Fields
            Get
                Return mFields
            End Get
        End Property

        Public Function CreateField(Optional ByVal Name As Object = Nothing, Optional ByVal Type As Object = Nothing, Optional ByVal Size As Object = Nothing) As Field
            Dim f As New Field
            If Name IsNot Nothing Then f.Name = CStr(Name)
            Return f
        End Function
    End Class

    ' The relations of a database, read from its tables' foreign keys. SQLite cannot add or drop a
    ' foreign key on an existing table, and the stand-in enforces none, so Append and Delete only
    ' change this collection.
    Public Class Relations
        Implements IEnumerable
        Private mList As New List(Of Relation)

        Friend Sub New(ByVal db As Database)
            Using conn As SqliteConnection = db.Connect()
                For Each td As TableDef In db.TableDefs
                    Using cmd As New SqliteCommand("PRAGMA foreign_key_list(""" & td.Name & """)", conn)
                        Using r As SqliteDataReader = cmd.ExecuteReader()
                            While r.Read()
                                Dim rel As New Relation With {.Name = CStr(r("table")) & td.Name, .Table = CStr(r("table")), .ForeignTable = td.Name}
                                Dim f As Field = rel.CreateField(r("to"))
                                f.ForeignName = CStr(r("from"))
                                rel.Fields.Add(f)
                                mList.Add(rel)
                            End While
                        End Using
                    End Using
                Next
            End Using
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public Sub Append(ByVal [Object] As Relation)
            mList.Add([Object])
        End Sub

        Public Sub Delete(ByVal Name As String)
            mList.RemoveAll(Function(r) String.Equals(r.Name, Name, StringComparison.OrdinalIgnoreCase))
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return New List(Of Relation)(mList).GetEnumerator()
        End Function
    End Class

    Public Class Parameter
        Private mName As String
        Private mValue As Object

        Friend Sub New(ByVal name As String)
            mName = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return mName
            End Get
        End Property

        Public Property Value() As Object
            Get
                Return mValue
            End Get
            Set(ByVal v As Object)
                mValue = v
            End Set
        End Property
    End Class

    Public Class Parameters
        Implements IEnumerable
        Friend mList As New List(Of Parameter)

        Default Public ReadOnly Property Item(ByVal Index As Object) As Parameter
            Get
                If TypeOf Index Is String Then
                    For Each p As Parameter In mList
                        If String.Equals(p.Name, Unbracket(CStr(Index)), StringComparison.OrdinalIgnoreCase) Then Return p
                    Next
                    Throw ItemNotFound()
                End If
                ' An integer out of range throws List's ArgumentOutOfRangeException, not DAO's
                ' item-not-found error (3265).
                Return mList(CInt(Index))
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    ' A temporary query. Its parameters are the names its PARAMETERS clause declares and, as in Jet,
    ' the names in its SQL that no table has.
    Public Class QueryDef
        Private mDb As Database
        Private mSql As String
        Private mTranslated As String
        Private mParameters As New Parameters

        Friend Sub New(ByVal db As Database, ByVal sql As String)
            mDb = db
            mSql = sql
            mTranslated = JetSql.Translate(sql)
            Using conn As SqliteConnection = db.Connect()
                For Each name As String In JetSql.QueryParameters(conn, mTranslated)
                    mParameters.mList.Add(New Parameter(name))
                Next
            End Using
        End Sub

        Public ReadOnly Property SQL() As String
            Get
                Return mSql
            End Get
        End Property

        Public ReadOnly Property Parameters() As Parameters
            Get
                Return mParameters
            End Get
        End Property

        ' The parameters' values are bound in their stored forms.
        Public Function OpenRecordset(Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal LockEdit As Object = Nothing) As Recordset
            ' Type, Options and LockEdit are never passed on, so requests such as dbOpenSnapshot
            ' or dbReadOnly have no effect here, unlike in DAO.
            Dim missing As Integer = mParameters.mList.FindAll(Function(p) p.Value Is Nothing).Count
            If missing > 0 Then Throw DaoError(3061, "Too few parameters. Expected " & missing & ".")
            Dim values As New Dictionary(Of String, Object)
            For Each p As Parameter In mParameters.mList
                Dim v As Object = p.Value
                If TypeOf v Is Field Then v = CType(v, Field).Value
                values(p.Name) = JetSql.ToStore(v, "")
            Next
            Return Recordset.OpenQuery(mDb, mTranslated, values)
        End Function

        ''' <summary>
        ''' Empty body, unlike DAO, where Close closes the QueryDef.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

End Namespace
