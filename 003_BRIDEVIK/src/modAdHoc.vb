Option Explicit On
Option Strict On
Imports Microsoft.VisualBasic.FileIO

''' <summary>
''' Loads an ad hoc report definition from a text file into the shared guAryReport. Seven header
''' lines give the record type, single-table flag, tables, SQL, header, footer and landscape flag.
''' Each remaining line is a semicolon-separated field holding a name, a column header and a width,
''' and these widths also build a fixed-width ColumnHeader line.
''' </summary>
Module modAdHoc
    ' adhoc report module

    Public Function ReadAdhoc(ByVal Filename As String) As Boolean
        ' Returns True once the file has been read to the end. An error outside a field line
        ' returns False, while a bad field line is reported and skipped.
        ReadAdhoc = False
        Dim MyReader As TextFieldParser  'fileio.TextFieldparser
        Dim R As Boolean
        Dim SingleT As Boolean
        Dim isTable As Boolean
        Dim inTotals As Boolean
        Dim cnt As Int32
        Dim aryFields() As String
        Dim recType As String
        Dim width As Int32

        Try
            MyReader = New Microsoft.VisualBasic.FileIO.TextFieldParser(Filename)
            Using MyReader

                MyReader.TextFieldType = FieldType.Delimited
                MyReader.SetDelimiters(";")
                inTotals = False
                isTable = False
                R = False
                cnt = 0
                recType = MyReader.ReadLine   'type
                ' Only the exact text "True" counts as true, and a missing line compares as false.
                SingleT = MyReader.ReadLine = "True"
                guAryReport.SingleTable = CStr(SingleT)
                guAryReport.Tables = MyReader.ReadLine
                guAryReport.SQL = MyReader.ReadLine
                guAryReport.Header = MyReader.ReadLine
                guAryReport.Footer = MyReader.ReadLine
                guAryReport.Landscape = MyReader.ReadLine = "True"
                cnt = 0
                While Not MyReader.EndOfData
                    Try
                        ' The array grows before the line is parsed. If parsing fails, cnt is not
                        ' advanced, so the next good line reuses that slot.
                        ReDim Preserve guAryReport.aryFields(cnt)
                        aryFields = MyReader.ReadFields
                        guAryReport.aryFields(cnt).Name = aryFields(0)
                        guAryReport.aryFields(cnt).Header = aryFields(1)
                        width = CInt(aryFields(2))
                        guAryReport.aryFields(cnt).width = width
                        ' Each header is padded with spaces and then cut to its width, so "Amount"
                        ' at width 10 adds "Amount    " and at width 3 adds "Amo".
                        guAryReport.ColumnHeader = guAryReport.ColumnHeader & Left(aryFields(1) & Space(width), width)
                        cnt = cnt + 1
                    Catch ex As Exception
                        HandleError(ex)
                    End Try
                End While
                MyReader.Dispose()
            End Using

            ReadAdhoc = True
        Catch ex As Exception
            Exit Function
        End Try

    End Function

End Module
