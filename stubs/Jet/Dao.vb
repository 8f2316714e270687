' Stand-in for Microsoft DAO 3.6 (the Jet engine's COM interface): DBEngine, Database and the DAO
' enums, on the SQLite-backed Jet stand-in of JetCore.vb. Recordsets are in DaoRecordset.vb, the
' schema objects (TableDefs, Fields, Indexes, Relations, QueryDefs) in DaoSchema.vb.
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite
Imports JetStandIn

Namespace Global.DAO

    Public Enum DataTypeEnum
        dbBoolean = 1
        dbByte = 2
        dbInteger = 3
        dbLong = 4
        dbCurrency = 5
        dbSingle = 6
        dbDouble = 7
        dbDate = 8
        dbBinary = 9
        dbText = 10
        dbLongBinary = 11
        dbMemo = 12
        dbGUID = 15
        dbBigInt = 16
        dbVarBinary = 17
        dbChar = 18
        dbNumeric = 19
        dbDecimal = 20
        dbFloat = 21
        dbTime = 22
        dbTimeStamp = 23
    End Enum

    Public Enum UpdateTypeEnum
        dbUpdateRegular = 1
    End Enum

    ' Not in DAO itself; the code passes it to Recordset.Update like UpdateTypeEnum.
    Public Enum UpdateCriteriaEnum
        dbUpdateRegular = 1
    End Enum

    Public Enum RecordsetTypeEnum
        dbOpenTable = 1
        dbOpenDynaset = 2
    End Enum

    Public Enum FieldAttributeEnum
        dbFixedField = 1
        dbAutoIncrField = 16
    End Enum

    ' The bare dbUpdateRegular that files with only "Imports DAO" pass to Update.
    Public Module DaoConstants
        Public Const dbUpdateRegular As Integer = 1
    End Module

    ' DAO's errors reach the code as COM errors: Err.Number is the DAO number, ex.Message its text.
    Friend Module DaoShared
        Friend Function DaoError(ByVal number As Integer, ByVal message As String) As Exception
            Return New COMException(message, &H800A0000 Or number)
        End Function

        Friend Function NoCurrentRecord() As Exception
            Return DaoError(3021, "No current record.")
        End Function

        Friend Function ItemNotFound() As Exception
            Return DaoError(3265, "Item not found in this collection.")
        End Function

        ' [name] -> name
        Friend Function Unbracket(ByVal name As String) As String
            name = name.Trim()
            If name.StartsWith("[") AndAlso name.EndsWith("]") Then name = name.Substring(1, name.Length - 2)
            Return name
        End Function

        Friend Function Bracket(ByVal name As String) As String
            Return "[" & name & "]"
        End Function
    End Module

    Public Class DBEngine
        Private mSystemDB As String

        ' The workgroup file is accepted; the stand-in has no users or permissions.
        Public Property SystemDB() As String
            Get
                Return mSystemDB
            End Get
            Set(ByVal value As String)
                mSystemDB = value
            End Set
        End Property

        ''' <summary>
        ''' Options, ReadOnly and Connect are ignored in this stub, so the file is always opened for
        ''' writing; in DAO, ReadOnly True opens it read-only and Options True opens it exclusively.
        ''' </summary>
        Public Function OpenDatabase(ByVal Name As String, Optional ByVal Options As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Connect As Object = Nothing) As Database
            ' The Database opens the file per use.
            If Not IO.File.Exists(JetSql.ResolvePath(Name)) Then Throw DaoError(3024, "Could not find file '" & Name & "'.")
            Return New Database(Name)
        End Function

        ''' <summary>
        ''' Locale and Option1 are ignored in this stub; in DAO the locale sets the new file's
        ''' collating order, and Option1 can choose its format version or encryption.
        ''' </summary>
        Public Function CreateDatabase(ByVal Name As String, ByVal Locale As String, Optional ByVal Option1 As Object = Nothing) As Database
            If IO.File.Exists(JetSql.ResolvePath(Name)) Then Throw DaoError(3204, "Database already exists.")
            JetSql.CreateFile(Name)
            Return New Database(Name)
        End Function

        ' Writes a compacted copy of the database to a new file (SQLite VACUUM INTO); the copy must not exist yet.
        Public Sub CompactDatabase(ByVal SrcName As String, ByVal DstName As String, Optional ByVal DstLocale As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal SrcLocale As Object = Nothing)
            Dim dst As String = JetSql.ResolvePath(DstName)
            If IO.File.Exists(dst) Then Throw DaoError(3204, "Database already exists.")
            Using conn As SqliteConnection = JetSql.OpenFile(SrcName)
                Using cmd As New SqliteCommand("VACUUM INTO @dst", conn)
                    cmd.Parameters.AddWithValue("@dst", dst)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class

    Public Class DBEngineClass
        Inherits DBEngine
    End Class

    ' The code declares workspaces but opens databases through the engine; a workspace opens them alike.
    Public Class Workspace
        Inherits DBEngine
    End Class

    Public Class Database
        Private mName As String
        Private mTableDefs As TableDefs
        Private mRelations As Relations
        Private mRecordsAffected As Integer

        Friend Sub New(ByVal path As String)
            mName = path
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return mName
            End Get
        End Property

        ' The file is opened per use, so Close holds nothing open after it.
        Friend Function Connect() As SqliteConnection
            If mName Is Nothing Then Throw DaoError(3420, "Object invalid or no longer set.")
            Return JetSql.OpenFile(mName)
        End Function

        Public Sub Close()
            mName = Nothing
            mTableDefs = Nothing
        End Sub

        Public Function OpenRecordset(ByVal Name As String, Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal LockEdit As Object = Nothing) As Recordset
            Dim source As String = Name.Trim()
            ' Type, Options and LockEdit are ignored in this stub: a name with no space, or one
            ' bracketed name, opens that table, and anything else runs as SQL. Unlike DAO, an
            ' unbracketed table name with a space is taken for a statement, and the name of a
            ' saved query fails as a missing table.
            If source.IndexOf(" "c) < 0 OrElse (source.StartsWith("[") AndAlso source.EndsWith("]") AndAlso source.IndexOf("]"c) = source.Length - 1) Then
                Return Recordset.OpenTable(Me, Unbracket(source))
            End If
            Return Recordset.OpenQuery(Me, JetSql.Translate(source), Nothing)
        End Function

        ' DAO 2.x names for a table-type recordset and a dynaset.
        Public Function OpenTable(ByVal Name As String) As Recordset
            Return Recordset.OpenTable(Me, Unbracket(Name))
        End Function

        Public Function CreateDynaset(ByVal Source As String) As Recordset
            Return Recordset.OpenQuery(Me, JetSql.Translate(Source), Nothing)
        End Function

        Public Sub Execute(ByVal Query As String, Optional ByVal Options As Object = Nothing)
            Using conn As SqliteConnection = Connect()
                mRecordsAffected = JetSql.Execute(conn, Query, Options Is Nothing OrElse (CInt(Options) And 128) = 0)
            End Using
            mTableDefs = Nothing
        End Sub

        Public ReadOnly Property RecordsAffected() As Integer
            Get
                Return mRecordsAffected
            End Get
        End Property

        Public ReadOnly Property TableDefs() As TableDefs
            Get
                If mTableDefs Is Nothing Then mTableDefs = New TableDefs(Me)
                Return mTableDefs
            End Get
        End Property

        Friend Sub SchemaChanged()
            mTableDefs = Nothing
        End Sub

        Public ReadOnly Property Relations() As Relations
            Get
                If mRelations Is Nothing Then mRelations = New Relations(Me)
                Return mRelations
            End Get
        End Property

        Public Function CreateTableDef(Optional ByVal Name As Object = Nothing) As TableDef
            Dim td As New TableDef
            If Name IsNot Nothing Then td.Name = CStr(Name)
            Return td
        End Function

        Public Function CreateRelation(Optional ByVal Name As Object = Nothing, Optional ByVal Table As Object = Nothing, Optional ByVal ForeignTable As Object = Nothing, Optional ByVal Attributes As Object = Nothing) As Relation
            Dim rel As New Relation
            If Name IsNot Nothing Then rel.Name = CStr(Name)
            If Table IsNot Nothing Then rel.Table = CStr(Table)
            If ForeignTable IsNot Nothing Then rel.ForeignTable = CStr(ForeignTable)
            If Attributes IsNot Nothing Then rel.Attributes = CInt(Attributes)
            Return rel
        End Function

        ''' <summary>
        ''' Name is ignored in this stub, so the query never joins QueryDefs; in DAO a QueryDef
        ''' created with a name is saved in the database at once.
        ''' </summary>
        Public Function CreateQueryDef(Optional ByVal Name As Object = Nothing, Optional ByVal SQLText As Object = Nothing) As QueryDef
            Return New QueryDef(Me, CStr(SQLText))
        End Function
    End Class

End Namespace
