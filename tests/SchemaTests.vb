Imports System.Data
Imports System.Data.OleDb
Imports System.Linq
Imports BRIDEVIK

''' <summary>
''' BRIDEVIK's empty database and ticklers database as the build makes them: the scripts of
''' 003_BRIDEVIK/data/System run through tools/MakeDb (the Jet stand-in) into System\*.mdb, then
''' opened with the paths and the code that the program uses.
''' </summary>
Public Class SchemaTests
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "schematest-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Dir, True)
    End Sub

    ' Runs the build's tool on 003_BRIDEVIK/data/System/<name>.sql, making Dir/<folder>/<name>.mdb.
    Private Sub Make(ByVal name As String, ByVal folder As String, <Runtime.CompilerServices.CallerFilePath> Optional ByVal here As String = "")
        Dim script = Path.Combine(Path.GetDirectoryName(here), "..", "003_BRIDEVIK", "data", "System", name & ".sql")
        Assert.Equal(0, MakeDb.Main({script, Path.Combine(Dir, folder, name & ".mdb")}))
    End Sub

    Private Shared Function Connection(ByVal file As String) As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & file & "';Jet OLEDB:System Database=system.mdw"
    End Function

    ' A value of the column's type that fits it.
    Private Shared Function Sample(ByVal col As DataColumn) As Object
        Select Case Type.GetTypeCode(col.DataType)
            Case TypeCode.String : Return Left(col.ColumnName & " text", col.MaxLength)
            Case TypeCode.DateTime : Return #3/15/2009 10:30:00 AM#
            Case TypeCode.Boolean : Return True
            Case Else : Return Convert.ChangeType(42, col.DataType)
        End Select
    End Function

    ' The ticklers file, opened under the spelling frmMain gives it (system\ticklers.mdb), holds every
    ' column of the TicklersDataSet's Tickler table and no other, with the AutoNumber key.
    <Fact>
    Public Sub TicklersDatabaseFillsTheTicklersDataSet()
        Make("ticklers", "System")
        Dim t = New TicklersDataSet().Tickler
        Dim cols = t.Columns.Cast(Of DataColumn)().Where(Function(c) Not c.AutoIncrement).ToList()
        Using conn As New OleDbConnection(Connection(Path.Combine(Dir, "system\ticklers.mdb")))
            conn.Open()
            Using cmd As New OleDbCommand("INSERT INTO Tickler (" & String.Join(", ", cols.Select(Function(c) "[" & c.ColumnName & "]")) &
                                          ") VALUES (" & String.Join(", ", cols.Select(Function(c) "?")) & ")", conn)
                For Each c In cols
                    cmd.Parameters.Add(New OleDbParameter(c.ColumnName, Sample(c)))
                Next
                cmd.ExecuteNonQuery()
            End Using
            Dim adapter As New OleDbDataAdapter("SELECT * FROM Tickler", conn)
            adapter.MissingSchemaAction = MissingSchemaAction.Error
            Assert.Equal(1, adapter.Fill(t))
        End Using
        Assert.Equal(1, t(0).ID)
        For Each c In cols
            Assert.Equal(Sample(c), t(0)(c))
        Next
    End Sub

    ' A new database made as CreateNewDatabase makes it (a copy of system\Model.mdb) passes
    ' VerifyFormat as it is: a rebuild from Model.mdb would drop the table it alone has.
    <Fact>
    Public Sub NewDatabasePassesVerifyFormatUnchanged()
        Make("Model", "system")
        modGeneral.guBasePath = Dir
        modGeneral.guSystemPath = Path.Combine(Dir, "System")
        Assert.True(modDatabaseValidation.CreateNewDatabase(Dir, "Rentals", ""))
        Dim file = Path.Combine(Dir, "Rentals.mdb")
        Using conn As New OleDbConnection(Connection(file))
            conn.Open()
            Using cmd As New OleDbCommand("CREATE TABLE Marker (ID LONG)", conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Assert.True(modDatabaseValidation.VerifyFormat(file, ""))
        ' So does it as a system database, checked against the same model.
        Assert.True(modDatabaseValidation.ValidateSystem(file))
        Using conn As New OleDbConnection(Connection(file))
            conn.Open()
            Using cmd As New OleDbCommand("SELECT COUNT(*) FROM Marker", conn)
                Assert.Equal(0, CInt(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub
End Class
