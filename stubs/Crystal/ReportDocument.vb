' Stand-in for Crystal Reports' CrystalDecisions.CrystalReports.Engine (ReportDocument and what the code reaches
' through it). Crystal Reports is a report engine and is not rebuilt here: the .rpt layouts are placeholders.
' A ReportDocument takes what the code gives it (the .rpt path, the .mdb of SetConnection, the parameter values, the
' selection formula, the sort fields) and renders a plain listing of the report's data from that database, read
' through the Jet stand-in's DAO: the rows of the tables that the layout, the formula and the sort fields name, or,
' when they name none, of every table of the database (the temporary report databases the code builds for a report).
' A placeholder layout names the tables it reads from the program's own database on a line "Tables: A, B". The
' listing is what the viewer shows, ExportToDisk writes as a simple PDF and PrintToPrinter prints.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Linq
Imports System.Text
Imports System.Text.RegularExpressions
Imports CrystalDecisions.Shared

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Private mFileName As String = ""
        Private ReadOnly mLayoutTables As New List(Of String)
        Private ReadOnly mParameters As New SortedDictionary(Of Integer, Object)
        Private ReadOnly mConnections As New DataSourceConnections
        Private ReadOnly mDataDefinition As New DataDefinition
        Private ReadOnly mDatabase As New ReportDatabase
        Private ReadOnly mSubreports As New Subreports
        Private ReadOnly mPrintOptions As New PrintOptions

        Public Sub Load(ByVal filename As String)
            ' A missing file raises FileNotFoundException in this stub, where Crystal raises its
            ' own LoadSaveReportException. Loading reads only "Tables:" lines and keeps no real
            ' layout.
            If Not File.Exists(filename) Then Throw New FileNotFoundException("Load report failed.", filename)
            mFileName = filename
            mLayoutTables.Clear()
            For Each line As String In File.ReadAllLines(filename)
                If line.StartsWith("Tables:", StringComparison.OrdinalIgnoreCase) Then
                    mLayoutTables.AddRange(line.Substring(7).Split(","c).Select(Function(t) t.Trim).Where(Function(t) t <> ""))
                End If
            Next
        End Sub

        Public Sub Close()
            ' This stub only clears the file name and the parameter values. The layout tables,
            ' connection, selection formula, sort fields and margins stay for a later Load.
            ' Crystal's Close releases the loaded report as a whole.
            mFileName = ""
            mParameters.Clear()
        End Sub

        Public ReadOnly Property FileName() As String
            Get
                Return mFileName
            End Get
        End Property

        Public Sub SetParameterValue(ByVal index As Integer, ByVal value As Object)
            mParameters(index) = value
        End Sub

        Public ReadOnly Property DataSourceConnections() As DataSourceConnections
            Get
                Return mConnections
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return mDataDefinition
            End Get
        End Property

        Public ReadOnly Property Database() As ReportDatabase
            Get
                Return mDatabase
            End Get
        End Property

        ' A blank layout holds no subreports.
        Public ReadOnly Property Subreports() As Subreports
            Get
                Return mSubreports
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return mPrintOptions
            End Get
        End Property

        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            ' The stub ignores formatType and always writes the plain listing as a PDF. Crystal
            ' writes the format that is asked for, such as Word or Excel.
            SimplePdf.Write(fileName, Render())
        End Sub

        ' Prints the listing's pages startPageN to endPageN (from 1; 0 and 0 print all) through the default printer,
        ' within the page margins.
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim pages As List(Of List(Of String)) = SimplePdf.Paginate(Render())
            If startPageN = 0 AndAlso endPageN = 0 Then endPageN = pages.Count
            Dim first As Integer = Math.Max(1, startPageN)
            Dim last As Integer = Math.Min(pages.Count, endPageN)
            Dim m As PageMargins = mPrintOptions.PageMargins
            If first > last Then Return
            Dim current As Integer = first
            Using doc As New PrintDocument
                doc.DocumentName = Path.GetFileNameWithoutExtension(mFileName)
                doc.PrinterSettings.Copies = CShort(Math.Max(1, nCopies))
                doc.PrinterSettings.Collate = collated
                ' The stub always prints landscape on the default printer. Crystal uses the
                ' printer and orientation set for the report. Dividing by 14.4 turns twips (1440
                ' per inch) into the hundredths of an inch that PrintDocument expects, so 360
                ' twips becomes 25, a quarter inch.
                doc.DefaultPageSettings.Landscape = True
                doc.DefaultPageSettings.Margins = New Margins(CInt(m.leftMargin / 14.4), CInt(m.rightMargin / 14.4), CInt(m.topMargin / 14.4), CInt(m.bottomMargin / 14.4))
                AddHandler doc.BeginPrint, Sub() current = first
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Using f As New Font(FontFamily.GenericMonospace, 6)
                            Dim y As Single = e.MarginBounds.Top
                            For Each line As String In pages(current - 1)
                                e.Graphics.DrawString(line, f, Brushes.Black, e.MarginBounds.Left, y)
                                y += f.GetHeight(e.Graphics)
                            Next
                        End Using
                        current += 1
                        e.HasMorePages = current <= last
                    End Sub
                doc.Print()
            End Using
        End Sub

        ' The listing: the report's name, its data source, parameters, selection and sort, then each table's rows.
        Friend Function Render() As List(Of String)
            Dim lines As New List(Of String)
            Dim mdb As String = mConnections.Connection.DatabaseName
            Dim formula As String = If(mDataDefinition.RecordSelectionFormula, "")
            lines.Add(Path.GetFileNameWithoutExtension(mFileName.Replace("\"c, "/"c)))
            lines.Add("Data source: " & mdb)
            For Each p As KeyValuePair(Of Integer, Object) In mParameters
                lines.Add("Parameter " & p.Key & ": " & Shown(p.Value))
            Next
            If formula.Trim <> "" Then lines.Add("Selection: " & formula)
            Dim sorts As New List(Of SortField)
            For Each s As SortField In mDataDefinition.SortFields.Slots
                If s.Field IsNot Nothing Then
                    sorts.Add(s)
                    lines.Add("Sorted by: " & s.Field.TableName & "." & s.Field.Name & If(s.SortDirection = SortDirection.DescendingOrder, " (descending)", ""))
                End If
            Next
            If mdb = "" Then Return lines

            ' The tables that the layout, the formula and the sort fields name; none named means every table of the
            ' database.
            Dim tables As New List(Of String)(mLayoutTables)
            Dim conditions As List(Of String) = Conjuncts(formula)
            For Each c As String In conditions
                For Each name As String In TablesOf(c)
                    If Not tables.Contains(name, StringComparer.OrdinalIgnoreCase) Then tables.Add(name)
                Next
            Next
            For Each s As SortField In sorts
                If Not tables.Contains(s.Field.TableName, StringComparer.OrdinalIgnoreCase) Then tables.Add(s.Field.TableName)
            Next
            Dim db As Global.DAO.Database = New Global.DAO.DBEngine().OpenDatabase(mdb)
            Try
                If tables.Count = 0 Then
                    For Each td As Global.DAO.TableDef In db.TableDefs
                        tables.Add(td.Name)
                    Next
                End If
                For Each t As String In tables
                    ' A table takes the parts of the selection (joined by "and") that name it alone.
                    Dim mine As New List(Of String)
                    For Each c As String In conditions
                        Dim named As List(Of String) = TablesOf(c)
                        If named.Count = 1 AndAlso String.Equals(named(0), t, StringComparison.OrdinalIgnoreCase) Then mine.Add("(" & ToJetCondition(c) & ")")
                    Next
                    Dim where As String = String.Join(" AND ", mine)
                    Dim order As New List(Of String)
                    For Each s As SortField In sorts
                        If String.Equals(s.Field.TableName, t, StringComparison.OrdinalIgnoreCase) Then order.Add("[" & s.Field.Name & "]" & If(s.SortDirection = SortDirection.DescendingOrder, " DESC", ""))
                    Next
                    Dim sql As String = "SELECT * FROM [" & t & "]" & If(order.Count > 0, " ORDER BY " & String.Join(", ", order), "")
                    Dim rows As List(Of String()) = Nothing
                    Dim note As String = ""
                    ' Crystal filters records with the whole selection formula. Here only the
                    ' "and" parts that name this one table are turned into a Jet WHERE. If Jet
                    ' rejects that WHERE, the table is listed unfiltered with a note, and no error
                    ' is raised.
                    If where <> "" Then
                        Try
                            rows = ReadRows(db, "SELECT * FROM [" & t & "] WHERE " & where & If(order.Count > 0, " ORDER BY " & String.Join(", ", order), ""))
                        Catch ex As Exception
                            note = " (selection not applied: " & ex.Message.Replace(vbCr, "").Replace(vbLf, " ") & ")"
                        End Try
                    End If
                    If rows Is Nothing Then rows = ReadRows(db, sql)
                    lines.Add("")
                    lines.Add(t & ": " & (rows.Count - 1) & " rows" & note)
                    lines.AddRange(Columns(rows))
                Next
            Finally
                db.Close()
            End Try
            Return lines
        End Function

        ' The first row holds the field names.
        Private Shared Function ReadRows(ByVal db As Global.DAO.Database, ByVal sql As String) As List(Of String())
            Dim rows As New List(Of String())
            Dim rs As Global.DAO.Recordset = db.OpenRecordset(sql)
            Try
                Dim n As Integer = rs.Fields.Count
                Dim names(n - 1) As String
                For i As Integer = 0 To n - 1
                    names(i) = rs.Fields(i).Name
                Next
                rows.Add(names)
                Do While Not rs.EOF
                    Dim row(n - 1) As String
                    For i As Integer = 0 To n - 1
                        row(i) = Shown(rs.Fields(i).Value)
                    Next
                    rows.Add(row)
                    rs.MoveNext()
                Loop
            Finally
                rs.Close()
            End Try
            Return rows
        End Function

        ' Rows as text columns, each as wide as its widest value (at most 36 characters); the columns that don't fit on
        ' a page's line follow in further bands of the same rows.
        Private Shared Function Columns(ByVal rows As List(Of String())) As List(Of String)
            Dim widths(rows(0).Length - 1) As Integer
            For Each r As String() In rows
                For i As Integer = 0 To r.Length - 1
                    widths(i) = Math.Min(36, Math.Max(widths(i), r(i).Length))
                Next
            Next
            Dim result As New List(Of String)
            Dim first As Integer = 0
            Do While first < widths.Length
                Dim last As Integer = first, used As Integer = widths(first) + 2
                Do While last + 1 < widths.Length AndAlso used + widths(last + 1) + 2 <= SimplePdf.CharsPerLine
                    last += 1
                    used += widths(last) + 2
                Loop
                If first > 0 Then result.Add("")
                For Each r As String() In rows
                    Dim sb As New StringBuilder
                    For i As Integer = first To last
                        Dim v As String = If(r(i).Length > widths(i), r(i).Substring(0, widths(i)), r(i))
                        sb.Append(v.PadRight(widths(i))).Append("  ")
                    Next
                    result.Add(sb.ToString.TrimEnd())
                Next
                first = last + 1
            Loop
            Return result
        End Function

        Private Shared Function Shown(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim s As String
            If TypeOf value Is Date Then
                Dim d As Date = CDate(value)
                s = If(d.TimeOfDay = TimeSpan.Zero, d.ToShortDateString, d.ToString)
            Else
                s = value.ToString
            End If
            Dim g As Match = Regex.Match(s, "^\{guid \{(.{36})\}\}$")
            If g.Success Then s = g.Groups(1).Value
            Return s.Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ")
        End Function

        ' The formula's parts joined by "and" outside parentheses and quotes.
        Private Shared Function Conjuncts(ByVal formula As String) As List(Of String)
            Dim parts As New List(Of String)
            Dim depth As Integer = 0
            Dim quote As Char = Nothing
            Dim start As Integer = 0
            For i As Integer = 0 To formula.Length - 1
                Dim c As Char = formula(i)
                If quote <> Nothing Then
                    If c = quote Then quote = Nothing
                ElseIf c = "'"c OrElse c = """"c Then
                    quote = c
                ElseIf c = "("c OrElse c = "{"c Then
                    depth += 1
                ElseIf c = ")"c OrElse c = "}"c Then
                    depth -= 1
                ElseIf depth = 0 AndAlso Regex.IsMatch(formula.Substring(i), "^\sand\s", RegexOptions.IgnoreCase) Then
                    parts.Add(formula.Substring(start, i - start))
                    start = i + 5
                End If
            Next
            parts.Add(formula.Substring(Math.Min(start, formula.Length)))
            Return parts.Where(Function(p) p.Trim <> "").ToList
        End Function

        ' The tables whose {Table.Field} fields a formula names.
        Private Shared Function TablesOf(ByVal formula As String) As List(Of String)
            Dim names As New List(Of String)
            For Each m As Match In Regex.Matches(formula, "\{([^.{}]+)\.[^{}]+\}")
                If Not names.Contains(m.Groups(1).Value, StringComparer.OrdinalIgnoreCase) Then names.Add(m.Groups(1).Value)
            Next
            Return names
        End Function

        ' A Crystal selection formula in Jet SQL: {T.F} fields, cstr() around GUID fields compared with '{guid {...}}'.
        ' #date#, 'strings', and/or/not, isnull, Month, Year are Jet's own.
        Friend Shared Function ToJetCondition(ByVal formula As String) As String
            Dim s As String = Regex.Replace(formula, "cstr\s*\(\s*(\{[^{}]+\})\s*\)", "$1", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "'\{guid \{([0-9A-Fa-f-]{36})\}\}'", "'$1'", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "\bDayOfWeek\s*\(", "Weekday(", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "\{([^.{}]+)\.([^{}]+)\}", "[$1].[$2]")
            Return s
        End Function
    End Class

    ' The page margins, in twips.
    Public Class PrintOptions
        ''' <summary>
        ''' Every report starts with these fixed quarter-inch margins, where Crystal takes them from
        ''' the report's layout.
        ''' </summary>
        Private mMargins As New PageMargins(360, 360, 360, 360)

        Public ReadOnly Property PageMargins() As PageMargins
            Get
                Return mMargins
            End Get
        End Property

        Public Sub ApplyPageMargins(ByVal margins As PageMargins)
            mMargins = margins
        End Sub
    End Class

    Public Class DataDefinition
        Private ReadOnly mSortFields As New SortFields

        Public Property RecordSelectionFormula() As String = ""

        Public ReadOnly Property SortFields() As SortFields
            Get
                Return mSortFields
            End Get
        End Property
    End Class

    ' A blank layout has no sort slots: a slot comes into being when the code first reaches it.
    Public Class SortFields
        Friend ReadOnly Slots As New List(Of SortField)

        Default Public ReadOnly Property Item(ByVal index As Integer) As SortField
            Get
                ' Reaching any index adds empty slots up to it, so no index is ever out of range
                ' here. Crystal's collection throws for an index past the report's own sort
                ' fields.
                Do While Slots.Count <= index
                    Slots.Add(New SortField)
                Loop
                Return Slots(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Slots.Count
            End Get
        End Property
    End Class

    Public Class SortField
        Public Property Field() As DatabaseFieldDefinition
        Public Property SortDirection() As Global.CrystalDecisions.Shared.SortDirection = Global.CrystalDecisions.Shared.SortDirection.AscendingOrder
    End Class

    ' What ReportDocument.Database returns (Crystal's Engine.Database; named apart from DAO's Database, which files
    ' that import both namespaces mean by the bare name).
    Public Class ReportDatabase
        Private ReadOnly mTables As New Tables

        Public ReadOnly Property Tables() As Tables
            Get
                Return mTables
            End Get
        End Property
    End Class

    ' The report's tables are those of its data source, reached by name.
    Public Class Tables
        Default Public ReadOnly Property Item(ByVal name As String) As Table
            Get
                Return New Table(name)
            End Get
        End Property
    End Class

    Public Class Table
        Private ReadOnly mName As String

        Friend Sub New(ByVal name As String)
            mName = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return mName
            End Get
        End Property

        Public ReadOnly Property Fields() As DatabaseFieldDefinitions
            Get
                Return New DatabaseFieldDefinitions(mName)
            End Get
        End Property
    End Class

    Public Class DatabaseFieldDefinitions
        Private ReadOnly mTable As String

        Friend Sub New(ByVal table As String)
            mTable = table
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As DatabaseFieldDefinition
            Get
                Return New DatabaseFieldDefinition(mTable, name)
            End Get
        End Property
    End Class

    Public Class DatabaseFieldDefinition
        Private ReadOnly mTable, mName As String

        Friend Sub New(ByVal table As String, ByVal name As String)
            mTable = table
            mName = name
        End Sub

        Public ReadOnly Property TableName() As String
            Get
                Return mTable
            End Get
        End Property

        Public ReadOnly Property Name() As String
            Get
                Return mName
            End Get
        End Property
    End Class

    Public Class Subreports
        Private ReadOnly mReports As New List(Of ReportDocument)

        Default Public ReadOnly Property Item(ByVal index As Integer) As ReportDocument
            Get
                Return mReports(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return mReports.Count
            End Get
        End Property
    End Class

    ' Writes lines of text as a PDF of landscape letter pages in Courier.
    Friend Module SimplePdf
        Private Const LinesPerPage As Integer = 54
        Friend Const CharsPerLine As Integer = 150

        Public Function Paginate(ByVal lines As List(Of String)) As List(Of List(Of String))
            Dim pages As New List(Of List(Of String))
            For i As Integer = 0 To Math.Max(0, lines.Count - 1) Step LinesPerPage
                pages.Add(lines.GetRange(i, Math.Min(LinesPerPage, lines.Count - i)))
            Next
            Return pages
        End Function

        Public Sub Write(ByVal fileName As String, ByVal lines As List(Of String))
            Dim pages As List(Of List(Of String)) = Paginate(lines)
            Dim objects As New List(Of String)
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
            Dim kids As New StringBuilder
            For p As Integer = 0 To pages.Count - 1
                kids.Append(4 + 2 * p).Append(" 0 R ")
            Next
            objects.Add("<< /Type /Pages /Kids [" & kids.ToString & "] /Count " & pages.Count & " >>")
            objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier >>")
            For p As Integer = 0 To pages.Count - 1
                Dim content As New StringBuilder("BT /F1 8 Tf 10 TL 36 576 Td" & vbLf)
                For Each line As String In pages(p)
                    content.Append("(").Append(Escape(line)).Append(") Tj T*").Append(vbLf)
                Next
                content.Append("ET")
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 792 612] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
                objects.Add("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content.ToString & vbLf & "endstream")
            Next
            Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i As Integer = 0 To objects.Count - 1
                offsets.Add(pdf.Length)
                pdf.Append(i + 1).Append(" 0 obj" & vbLf).Append(objects(i)).Append(vbLf & "endobj" & vbLf)
            Next
            Dim xref As Integer = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o As Integer In offsets
                pdf.Append(o.ToString("0000000000")).Append(" 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            File.WriteAllText(fileName, pdf.ToString, Encoding.ASCII)
        End Sub

        ' Printable ASCII only, with PDF's string escapes; long lines are cut.
        Private Function Escape(ByVal line As String) As String
            Dim sb As New StringBuilder
            For Each c As Char In If(line.Length > CharsPerLine, line.Substring(0, CharsPerLine), line)
                If c = "("c OrElse c = ")"c OrElse c = "\"c Then
                    sb.Append("\"c).Append(c)
                ElseIf AscW(c) >= 32 AndAlso AscW(c) < 127 Then
                    sb.Append(c)
                Else
                    sb.Append("?"c)
                End If
            Next
            Return sb.ToString
        End Function
    End Module

End Namespace
