''' <summary>
''' Jobs that run through the forms added to BRIDEVIK. Needs a display (xvfb-run), as the forms
''' build their controls.
''' </summary>
Public Class FormsJobTests

    ' Tools > Repair & Compact Database: frmUtilities compacts the file in place; the rows
    ' stay, the space of deleted ones is given back and no work file is left behind.
    <Fact>
    Public Sub RepairAndCompactKeepsTheData()
        Dim dir = Path.Combine(Path.GetTempPath(), "formstest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim file = Path.Combine(dir, "data.mdb")
        Dim engine As New DAO.DBEngine
        Dim db = engine.CreateDatabase(file, ";LANGID=0x0409;CP=1252;COUNTRY=0")
        db.Execute("CREATE TABLE Notes (ID LONG, Body TEXT(255))")
        For i = 1 To 300
            db.Execute("INSERT INTO Notes (ID, Body) VALUES (" & i & ", '" & New String("x"c, 200) & "')")
        Next
        db.Execute("DELETE FROM Notes WHERE ID > 10")
        db.Close()
        Dim before = New FileInfo(file).Length

        Assert.True(New BRIDEVIK.frmUtilities().CompactDatabase(file))

        Assert.True(New FileInfo(file).Length < before)
        Assert.False(IO.File.Exists(file & ".compact"))
        Dim rs = engine.OpenDatabase(file).OpenRecordset("SELECT * FROM Notes ORDER BY ID")
        Assert.Equal(10, rs.RecordCount)
        Assert.Equal(New String("x"c, 200), rs.Fields("Body").Value)
        Directory.Delete(dir, True)
    End Sub
End Class
