' Keeps an Access database file in step with the model database. VerifyFormat compares the model's
' tables and fields with the file. When a table, field, type, text size or zero-length setting
' differs, it calls CopyDatabasetoNewFormat, which copies the model to a temporary file, pulls
' each table's shared columns into it and puts it in place of the original. When validation ends,
' VerifyFormat calls FixProblems to repair stored values. Lookup helpers turn tenant, vendor,
' owner, property and checkbook names or IDs into GUIDs or names, through DAO recordsets or
' through typed-dataset table adapters on the shared DataConnection string; other helpers map DAO
' types to .NET type names and save or rebuild a table's indexes and relations as Collections of
' object arrays.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.IO
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Text.RegularExpressions
Module modDatabaseValidation
    Private Const CFT_Failed As Long = 55555
    ''' <summary>
    ''' Positions inside each relation entry array that RecordRelationInfo adds to a Collection;
    ''' RestoreIndexes reads the same positions using literal numbers.
    ''' </summary>
    Private Const R_NAME As Integer = 0
    Private Const R_ATTRIBUTES As Integer = 1
    Private Const R_TABLE As Integer = 2
    Private Const R_FOREIGNTABLE As Integer = 3
    Private Const R_FIELD As Integer = 4
    Private Const R_FOREIGNFIELD As Integer = 5
    ''' <summary>
    ''' Positions inside each index entry array: one array per index field, carrying the index's
    ''' flags and that field's name and attributes, as StoreandDeleteIndexes builds them.
    ''' </summary>
    Private Const I_NAME As Integer = 0
    Private Const I_PRIMARY As Integer = 1
    Private Const I_UNIQUE As Integer = 2
    Private Const I_REQUIRED As Integer = 3
    Private Const I_IGNORENULLS As Integer = 4
    Private Const I_CLUSTERED As Integer = 5
    Private Const I_FIELD As Integer = 6
    Private Const I_FIELDATTRIBUTES As Integer = 7
    ''' <summary>
    ''' Describes one column: its table, name, DAO type and size, plus a flag for whether it exists.
    ''' </summary>
    Public Structure DataAnalysis
        Dim bExists As Boolean
        Dim Table As String
        Dim Name As String
        Dim Type As DAO.DataTypeEnum
        Dim Size As Integer
    End Structure
    ''' <summary>
    ''' Rebuilds newdb in the model's layout and returns True only when every table insert and the
    ''' final file swap succeeded. When any insert fails, newdb is left unchanged and a message box
    ''' shows the last error. The caller must have closed newdb, because the file is deleted and
    ''' replaced.
    ''' </summary>
    Public Function CopyDatabasetoNewFormat(ByVal newdb As Object) As Boolean
        Dim tdf As DAO.TableDef
        Dim sError As String
        ' Copy the Updated Database
        Dim tempdb As String = System.IO.Path.Combine(modGeneral.guSystemPath, "TemporaryDatabase.mdb")
        Dim modeldb As String = System.IO.Path.Combine(modGeneral.guBasePath, "System\Model.mdb")
        Dim bError As Boolean = False
        ' Copy model to temp file 
        frmMain.UpdateProgressbar(0, "Updating Format")
        Try

            ' A leftover temp file from an earlier run is removed so that FileCopy starts from an
            ' unmodified model.
            If System.IO.File.Exists(tempdb) Then System.IO.File.Delete(tempdb)
            FileCopy(modeldb, tempdb)
            ' sequentially open 
            ' 1 new database
            ' 2 old databaae(actually model
            Dim dbe As New DAO.DBEngineClass
            dbe.SystemDB = "System.mdw"
            Dim newdatabase As DAO.Database = dbe.OpenDatabase(newdb)
            ' Despite the variable name, this opens the model; it supplies only the table and
            ' field lists, while the rows come from newdatabase.
            Dim olddatabase As DAO.Database = dbe.OpenDatabase(modeldb)
            ' loop through the model tables
            ' ' build insert into ([fields list from old table]) in temp_file select [fields list from old table] from old_table

            Dim NumTable As Integer = olddatabase.TableDefs.Count
            ' Each model table, system tables included, gets an equal share of the bar: with 4
            ' tables the share is 25, and the bar reads 25, 50, 75 and 100 as tables finish.
            Dim divPercent2 As Double = 100 / NumTable
            Dim Percent As Integer = CInt(divPercent2)
            My.Application.DoEvents()
            Try
                ' Tables with 'msys' anywhere in the lower-cased name are skipped, but they still
                ' advance the progress bar.
                For Each tdf In olddatabase.TableDefs

                    'copy table Model to Temp
                    If Not tdf.Name.ToLower.Contains("msys") Then

                        'construct insert for source table
                        Dim FieldList = ""
                        ' Only columns present in both the model and the existing table go into
                        ' FieldList, so extra old columns are dropped and new model columns are
                        ' left to the model table's defaults. Example: model fields A, B, C and
                        ' existing fields A, C, D give "[A], [C]".
                        Dim bMissing As Boolean = False
                        For Each df As DAO.Field In tdf.Fields
                            bMissing = False
                            Try
                                ' Indexing TableDefs with a name the existing file lacks raises an
                                ' error. The Catch marks the table missing and leaves the field
                                ' loop, so that table stays empty in the temp file.
                                For Each idf As DAO.Field In newdatabase.TableDefs(tdf.Name).Fields
                                    If df.Name = idf.Name Then
                                        If FieldList > "" Then FieldList += ", "
                                        FieldList += "[" & df.Name & "]"
                                    End If
                                Next
                            Catch ex As Exception
                                Debug.Print("missing table:" & tdf.Name)
                                bMissing = True

                                Exit For
                            End Try
                        Next
                        If Not bMissing Then
                            ' The statement runs inside the existing database: it selects from its
                            ' own table and inserts into the same-named table of the temp file
                            ' through the IN clause.
                            Dim sinsert As String = "insert into [" & tdf.Name & "](" & FieldList & _
                                        ") in '" & tempdb & "' select " & FieldList & " from [" & tdf.Name & "];"
                            ' An insert failure is recorded but the loop goes on, so the remaining
                            ' tables are still tried; sError keeps only the last message.
                            Try
                                newdatabase.Execute(sinsert)
                            Catch exDB As Exception
                                bError = True
                                sError = exDB.Message & ":" & tdf.Name
                            End Try
                        End If
                    End If

                    frmMain.UpdateProgressbar(Percent, "")
                    ' Percent is an Integer, so each added fractional share is rounded when
                    ' stored; the value is clamped to the range 0 to 100.
                    Percent = Min(Max(0, Percent + divPercent2), 100)

                Next
            Catch ex As Exception
                bError = True
                sError = ex.Message & ":" & tdf.Name
            End Try
            ' Both handles are closed before the swap, since newdb cannot be deleted while this
            ' engine holds it open.
            newdatabase.Close()
            olddatabase.Close()
            newdatabase = Nothing
            dbe = Nothing
            olddatabase = Nothing
            ' close olddatabase and new database
            Dim bUpdated As Boolean = False
            ' The swap happens only when no insert failed: the original file is deleted, the temp
            ' copy takes its name, and the temp file is removed.
            If Not bError Then
                Try
                    File.Delete(newdb)
                    File.Copy(tempdb, newdb)
                    bUpdated = True
                    If bUpdated Then
                        File.Delete(tempdb)
                    Else
                        MsgBox("Update copy failed: " & sError & vbCrLf & tempdb & " to " & newdb)
                        bError = True
                    End If

                Catch ex As Exception
                    bError = True
                    MsgBox("Update copy failed: " & sError & vbCrLf & tempdb & " to " & newdb)
                End Try
            Else
                MsgBox("Update copy  failed: " & sError & vbCrLf & tempdb & " to " & newdb)
            End If
            ' copy temp to newdatabase overwiting target
            ' delete temp
            frmMain.UpdateProgressbar(100, "Format Updated.")
        Catch ex As Exception
            bError = True
            MsgBox("Update failed: " & sError)
        End Try
        Return Not bError
    End Function

    ''' <summary>
    ''' Returns the DisplayName of the Tenant row whose ID matches, or an empty string when nothing
    ''' matches or an error is raised, since the Catch swallows it. The filter is set before Fill,
    ''' and the binding source's view shows matching rows as Fill adds them.
    ''' </summary>
    Public Function GetTenantname(ByVal TenantID As System.Guid) As String

        Dim ds As New _2008dataDataSet
        Dim ttbx As String = ""
        Dim bsTenants As New BindingSource
        Dim tatTenants As New _2008dataDataSetTableAdapters.TenantTableAdapter

        Try

            ' Constraints are off so that rows breaking the dataset's keys or relations still load
            ' instead of making Fill throw.
            ds.EnforceConstraints = False
            bsTenants.DataSource = ds
            bsTenants.DataMember = "Tenant"
            tatTenants.Connection.ConnectionString = DataConnection
            ' The GUID is written without braces, the form Guid.ToString produces.
            bsTenants.Filter = "ID='" & TenantID.ToString & "'"
            tatTenants.Fill(ds.Tenant)
            ' Guarantees will have more.
            ' for now, display the first
            If bsTenants.Count > 0 Then
                ' Only the first matching row is read.
                ttbx = bsTenants.Current("DisplayName")
            End If
        Catch ex As Exception
        End Try
        ' Disposal sits after the Try so it runs whether or not the lookup failed.
        tatTenants.Dispose()
        bsTenants.Dispose()
        ds.Dispose()
        Return ttbx
    End Function

    ''' <summary>
    ''' Same lookup as GetTenantname, but it returns the tenant's Unit_nbr, or an empty string.
    ''' </summary>
    Public Function GetTenantUnit(ByVal TenantID As System.Guid) As String

        Dim ds As New _2008dataDataSet
        Dim ttbx As String = ""
        Dim bsTenants As New BindingSource
        Dim tatTenants As New _2008dataDataSetTableAdapters.TenantTableAdapter

        Try

            ds.EnforceConstraints = False
            bsTenants.DataSource = ds
            bsTenants.DataMember = "Tenant"
            tatTenants.Connection.ConnectionString = DataConnection
            bsTenants.Filter = "ID='" & TenantID.ToString & "'"
            tatTenants.Fill(ds.Tenant)
            ' Guarantees will have more.
            ' for now, display the first
            If bsTenants.Count > 0 Then
                ttbx = bsTenants.Current("Unit_nbr")
            End If
        Catch ex As Exception
        End Try
        tatTenants.Dispose()
        bsTenants.Dispose()
        ds.Dispose()
        Return ttbx
    End Function
    ''' <summary>
    ''' Filters on Tenant_ID rather than ID and returns that row's Property_ID. The result stays
    ''' Guid.Empty when nothing matches or the cast throws.
    ''' </summary>
    Public Function GetTenantPropertyID(ByVal TenantID As System.Guid) As System.Guid

        Dim ds As New _2008dataDataSet
        Dim ttbx As New Guid
        Dim bsTenants As New BindingSource
        Dim tatTenants As New _2008dataDataSetTableAdapters.TenantTableAdapter

        Try

            ds.EnforceConstraints = False
            bsTenants.DataSource = ds
            bsTenants.DataMember = "Tenant"
            tatTenants.Connection.ConnectionString = DataConnection
            bsTenants.Filter = "Tenant_ID='" & TenantID.ToString & "'"
            tatTenants.Fill(ds.Tenant)
            ' Guarantees will have more.
            ' for now, display the first
            If bsTenants.Count > 0 Then
                ttbx = CType(bsTenants.Current("Property_ID"), System.Guid)
            End If
        Catch ex As Exception
        End Try
        tatTenants.Dispose()
        bsTenants.Dispose()
        ds.Dispose()
        Return ttbx
    End Function

    ''' <summary>
    ''' Returns the Property_Name of the first Property row in the given group, or an empty string.
    ''' The typed dataset exposes the table as _Property, while the binding source's DataMember uses
    ''' the table name Property.
    ''' </summary>
    Public Function GetFirstProperty(ByVal group As System.Guid) As String

        Dim ds As New _2008dataDataSet
        Dim ttbx As String = ""
        Dim bsProperties As New BindingSource
        Dim tatProperties As New _2008dataDataSetTableAdapters.PropertyTableAdapter
        Dim Gcode As Integer = -1
        Try

            ds.EnforceConstraints = False
            bsProperties.DataSource = ds
            bsProperties.DataMember = "Property"
            tatProperties.Connection.ConnectionString = DataConnection
            bsProperties.Filter = "Group_ID='" & group.ToString & "'"
            tatProperties.Fill(ds._Property)
            ' Guarantees will have more.
            ' for now, display the first
            If bsProperties.Count > 0 Then
                ttbx = bsProperties.Current("Property_Name")
            End If
        Catch ex As Exception
        End Try
        tatProperties.Dispose()
        bsProperties.Dispose()
        ds.Dispose()
        Return ttbx
    End Function

    ''' <summary>
    ''' Returns the ID of the first Tenant whose DisplayName equals srcID, or Guid.Empty. There is
    ''' no error handling, so an empty table, on which MoveFirst raises, passes its error to the
    ''' caller.
    ''' </summary>
    Public Function FindTenant(ByRef newdb As DAO.Database, ByVal srcID As String) As Guid
        Dim MyRecordSet As DAO.Recordset = newdb.OpenRecordset("Tenant")
        MyRecordSet.MoveFirst()
        ' Single quotes are doubled so a name such as Lake's End stays inside the literal:
        ' DisplayName ='Lake''s End'.
        MyRecordSet.FindFirst("DisplayName ='" & Replace(srcID, "'", "''") & "'")
        ' reports it as a domain dependent name. 
        FindTenant = Guid.Empty
        If Not MyRecordSet.NoMatch Then
            FindTenant = CType(MyRecordSet.Fields("ID").Value, Guid)
        End If
        MyRecordSet.Close()
        MyRecordSet = Nothing
    End Function
    ''' <summary>
    ''' Same pattern as FindTenant, matching Vendor_Name in the Vendor table.
    ''' </summary>
    Public Function FindVendor(ByRef newdb As DAO.Database, ByVal srcID As String) As Guid

        Dim MyRecordSet As DAO.Recordset = newdb.OpenRecordset("Vendor")
        MyRecordSet.MoveFirst()
        MyRecordSet.FindFirst("Vendor_Name ='" & Replace(srcID, "'", "''") & "'")
        ' reports it as a doimain dependent name. 
        If Not MyRecordSet.NoMatch Then
            FindVendor = CType(MyRecordSet.Fields("ID").Value, Guid)
        Else
            FindVendor = Guid.Empty
        End If
        MyRecordSet.Close()
        MyRecordSet = Nothing
    End Function
    ''' <summary>
    ''' Same pattern as FindTenant, matching Name in the Owner table.
    ''' </summary>
    Public Function FindOwner(ByRef newdb As DAO.Database, ByVal srcID As String) As Guid

        Dim MyRecordSet As DAO.Recordset = newdb.OpenRecordset("Owner")
        MyRecordSet.MoveFirst()
        MyRecordSet.FindFirst("Name ='" & Replace(srcID, "'", "''") & "'")
        ' reports it as a domain dependent name. 
        If Not MyRecordSet.NoMatch Then
            FindOwner = CType(MyRecordSet.Fields("ID").Value, Guid)
        Else
            FindOwner = Guid.Empty
        End If
        MyRecordSet.Close()
        MyRecordSet = Nothing
    End Function

    ''' <summary>
    ''' Uses an SQL query instead of FindFirst and returns the first matching property's ID, or
    ''' Guid.Empty.
    ''' </summary>
    Public Function FindProperty(ByRef newdb As DAO.Database, ByVal SrcID As String) As Guid

        Dim QRecordSet As String = "Select * from Property where Property_Name ='" & Replace(SrcID, "'", "''") & "'"
        Dim MyRecordSet As DAO.Recordset = newdb.OpenRecordset(QRecordSet)
        ' For a query recordset, RecordCount is above zero as soon as any row exists, so this
        ' works as a match test rather than a full count.
        If MyRecordSet.RecordCount > 0 Then
            ' DAO gives a GUID field's value as text in the form {guid {...}}, the form
            ' FixProblems also writes. Skipping the 7 characters of "{guid {" and taking 36 leaves
            ' the bare GUID that the Guid constructor accepts.
            FindProperty = New System.Guid(MyRecordSet.Fields("ID").Value.ToString.Substring(7, 36))
        Else
            FindProperty = Guid.Empty
        End If
        MyRecordSet.Close()
        MyRecordSet = Nothing
    End Function
    ''' <summary>
    ''' Looks up a property name in an already loaded BindingSource. The caller's position is saved
    ''' and restored, so moving to the match leaves the same row current afterwards; Find returning
    ''' -1 gives an empty string.
    ''' </summary>
    Public Function FindPropertyname(ByRef newdb As BindingSource, ByVal srcID As String) As String
        Dim currentPos As Integer = newdb.Position
        Dim pos As Integer = newdb.Find("ID", srcID)
        If pos > -1 Then
            newdb.Position = pos
            FindPropertyname = newdb.Current("Property_name")
            newdb.Position = currentPos
        Else
            FindPropertyname = ""
        End If
    End Function

    ''' <summary>
    ''' Returns the Tenant row whose LegacyID equals srcId only when exactly one row matches; zero
    ''' or several matches, or an error, give Nothing.
    ''' </summary>
    Public Function FindTenantLegacy(ByVal srcId As String) As DataRowView

        Dim ds As New _2008dataDataSet
        Dim bsTenants As New BindingSource
        Dim tatTenants As New _2008dataDataSetTableAdapters.TenantTableAdapter
        ' Attempt to find from name.
        ' If found, compare the LEgacy with accounts Rsrc-ID.
        ' if not a match, change the rsrc id to the tenant for greater accuracy
        ' IF found but no rsrc ID, Update
        Try

            ds.EnforceConstraints = False
            bsTenants.DataSource = ds
            bsTenants.DataMember = "Tenant"
            tatTenants.Connection.ConnectionString = DataConnection
            bsTenants.Filter = "LegacyID='" & Replace(srcId, "'", "''") & "'"
            tatTenants.Fill(ds.Tenant)
            ' Guarantees will have more.
            ' for now, display the first
            If bsTenants.Count = 1 Then
                FindTenantLegacy = bsTenants.Current
            Else
                FindTenantLegacy = Nothing
            End If
        Catch ex As Exception
        End Try
        tatTenants.Dispose()
        bsTenants.Dispose()
        ds.Dispose()
    End Function

    ''' <summary>
    ''' Returns the Tenant row whose ID matches srcId, or Nothing when there is not exactly one
    ''' match or an error occurs.
    ''' </summary>
    Public Function ValidateTenant(ByVal srcId As String) As DataRowView
        Dim ds As New _2008dataDataSet
        Dim bsTenants As New BindingSource
        Dim tatTenants As New _2008dataDataSetTableAdapters.TenantTableAdapter
        Dim trv As System.Data.DataRowView = Nothing

        Try

            ds.EnforceConstraints = False
            bsTenants.DataSource = ds
            bsTenants.DataMember = "Tenant"
            tatTenants.Connection.ConnectionString = DataConnection
            ' if found, compare the LEgacy with accounts Rsrc-ID.
            ' if not a match, change the rsrc Id 
            bsTenants.Filter = "ID='" & srcId.ToString.Replace("{", "").Replace("}", "").Replace("'", "''") & "'"
            tatTenants.Fill(ds.Tenant)
            ' Guarantees will have more.
            ' for now, display the first
            If bsTenants.Count = 1 Then
                trv = bsTenants.Current
            End If
        Catch ex As Exception
        End Try
        tatTenants.Dispose()
        bsTenants.Dispose()
        Return trv
    End Function

    ''' <summary>
    ''' Opens the main BRIDEVIK database on its own engine for one lookup and closes it before returning.
    ''' </summary>
    Public Function FindPropertyname(ByVal srcID As String) As String

        Dim olddatabase As DAO.Database
        Dim dbe As New DAO.DBEngineClass
        Dim QRecordSet As String
        dbe.SystemDB = "System.mdw"
        ' OPEN DESTINATION DATABASE (do NOT enforce relationships or validation 
        ' as the source data may not be consistent
        olddatabase = dbe.OpenDatabase(modGeneral.gBRIDEVIKDatabase)
        QRecordSet = "Select * from Property where ID = '" & srcID.ToString.Replace("'", "''") & "'"
        Dim MyRecordSet As DAO.Recordset = olddatabase.OpenRecordset(QRecordSet)
        ' The RecordCount test guards MoveLast against an empty result; when several rows share
        ' the ID, the last one supplies the name.
        If MyRecordSet.RecordCount > 0 Then
            MyRecordSet.MoveLast()
            FindPropertyname = CType(MyRecordSet.Fields("Property_Name").Value, String)
        Else
            FindPropertyname = ""
        End If
        MyRecordSet.Close()
        olddatabase.Close()
        MyRecordSet = Nothing
        olddatabase = Nothing
        dbe = Nothing
    End Function

    ''' <summary>
    ''' Same lookup as the overload above, but on a database that the caller already has open and
    ''' keeps open.
    ''' </summary>
    Public Function FindPropertyname(ByRef newdb As DAO.Database, ByVal srcID As String) As String

        Dim QRecordSet As String
        QRecordSet = "Select * from Property where ID = '" & srcID.ToString.Replace("'", "''") & "'"
        Dim MyRecordSet As DAO.Recordset = newdb.OpenRecordset(QRecordSet)
        If MyRecordSet.RecordCount > 0 Then
            MyRecordSet.MoveLast()
            FindPropertyname = CType(MyRecordSet.Fields("Property_Name").Value, String)
        Else
            FindPropertyname = ""
        End If
        MyRecordSet.Close()
        MyRecordSet = Nothing
    End Function
    ''' <summary>
    ''' Finds a Checkbook row by Checkbook_Name and returns its ID, using the same 7-character
    ''' offset into DAO's GUID text as FindProperty.
    ''' </summary>
    Public Function FindGroup(ByRef newdb As DAO.Database, ByVal srcID As String) As Guid

        Dim QRecordSet As String
        QRecordSet = "Select * from Checkbook where Checkbook_Name ='" & Replace(srcID, "'", "''") & "'"
        Dim MyRecordSet As DAO.Recordset = newdb.OpenRecordset(QRecordSet)
        If MyRecordSet.RecordCount = 0 Then
            FindGroup = Guid.Empty
        Else
            FindGroup = New System.Guid(MyRecordSet.Fields("ID").Value.ToString.Substring(7, 36))
        End If
        MyRecordSet.Close()
        MyRecordSet = Nothing
    End Function

    ''' <summary>
    ''' Checks the file against the model in VerifyFormat's "System" mode, which skips the dbDefault
    ''' version test.
    ''' </summary>
    Public Function ValidateSystem(ByVal Path As String) As Boolean
        Return VerifyFormat(Path, "System")
    End Function
    ''' <summary>
    ''' Accepts any path without opening it.
    ''' </summary>
    Public Function ValidateTickler(ByVal Path As String) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Maps the DAO type to a .NET type name and compares it with InType2.Name. Without an exact
    ''' match, integer-like names match one another, and floating or decimal names match one
    ''' another. Example: dbLong gives Int32, so Int16 matches; dbCurrency gives Decimal, so Double
    ''' matches; Int32 against Double does not. An unlisted DAO type shows a message and leaves
    ''' sType1 empty, so the result is False.
    ''' </summary>
    Public Function CompareType(ByVal inType1 As DAO.DataTypeEnum, ByVal InType2 As System.Type) As Boolean
        Dim sType1 As String
        Select Case inType1
            Case DAO.DataTypeEnum.dbBigInt
                sType1 = "BigInt"
            Case DAO.DataTypeEnum.dbBinary
                sType1 = "Binary"
            Case DAO.DataTypeEnum.dbBoolean
                sType1 = "Boolean"
            Case DAO.DataTypeEnum.dbByte
                sType1 = "Byte"
            Case DAO.DataTypeEnum.dbChar
                sType1 = "Char"
            Case DAO.DataTypeEnum.dbCurrency
                sType1 = "Decimal"
            Case DAO.DataTypeEnum.dbDate
                sType1 = "DateTime"
            Case DAO.DataTypeEnum.dbDecimal
                sType1 = "Decimal"
            Case DAO.DataTypeEnum.dbDouble
                sType1 = "Double"
            Case DAO.DataTypeEnum.dbFloat
                sType1 = "Float"
            Case DAO.DataTypeEnum.dbGUID
                sType1 = "Guid"
            Case DAO.DataTypeEnum.dbInteger
                sType1 = "Int16"
            Case DAO.DataTypeEnum.dbLong
                sType1 = "Int32"
            Case DAO.DataTypeEnum.dbLongBinary
                sType1 = "Byte[]"
            Case DAO.DataTypeEnum.dbMemo
                sType1 = "String"
            Case DAO.DataTypeEnum.dbNumeric
                sType1 = "Numeric"
            Case DAO.DataTypeEnum.dbSingle
                sType1 = "Single"
            Case DAO.DataTypeEnum.dbText
                sType1 = "String"
            Case DAO.DataTypeEnum.dbTime
                sType1 = "Time"
            Case DAO.DataTypeEnum.dbTimeStamp
                sType1 = "TimeStamp"
            Case DAO.DataTypeEnum.dbVarBinary
                sType1 = "VarBinary"
            Case Else
                MsgBox("missing type")
        End Select
        If sType1 = InType2.Name Then
            CompareType = True
        Else
            Select Case InType2.Name
                Case "Int16", "Int32", "BigInt", "Numeric"
                    If sType1 = "Int16" Or sType1 = "Int32" Or sType1 = "BigInt" Or sType1 = "Numeric" Then CompareType = True
                Case "Double", "Float", "Decimal", "Currency"
                    If sType1 = "Double" Or sType1 = "Float" Or sType1 = "Decimal" Or sType1 = "Currency" Then CompareType = True
                Case Else

            End Select
        End If
    End Function
    ''' <summary>
    ''' Reverse mapping from a .NET type name to a DAO type. It also accepts names such as Float,
    ''' Currency, Memo and Long that are not .NET type names. Int64 becomes dbLong and Byte[]
    ''' becomes dbBinary. An unknown name shows a message and returns the enum's default value.
    ''' </summary>
    Public Function ConvertType(ByVal InType2 As System.Type) As DAO.DataTypeEnum
        Select Case InType2.Name
            Case "Int16", "BigInt", "Numeric"
                ConvertType = DAO.DataTypeEnum.dbInteger
            Case "Int32", "Int64", "Long"
                ConvertType = DAO.DataTypeEnum.dbLong
            Case "Double", "Float"
                ConvertType = DAO.DataTypeEnum.dbDouble
            Case "Decimal", "Currency"
                ConvertType = DAO.DataTypeEnum.dbCurrency
            Case "String"
                ConvertType = DAO.DataTypeEnum.dbText
            Case "Memo"
                ConvertType = DAO.DataTypeEnum.dbMemo
            Case "Guid"
                ConvertType = DAO.DataTypeEnum.dbGUID
            Case "DateTime"
                ConvertType = DAO.DataTypeEnum.dbDate
            Case "Boolean"
                ConvertType = DAO.DataTypeEnum.dbBoolean
            Case "Single"
                ConvertType = DAO.DataTypeEnum.dbSingle
            Case "Byte"
                ConvertType = DAO.DataTypeEnum.dbByte
            Case "Byte[]"
                ConvertType = DAO.DataTypeEnum.dbBinary
            Case Else
                MsgBox("Missing type " & InType2.Name)
        End Select
    End Function

    ''' <summary>
    ''' Checks newdb against the model and rebuilds it when it differs; it returns True when the
    ''' file matched or was rebuilt. With Data empty, dbDefault.Version must also pass the version
    ''' test; "System" skips that test. A file Is2007 recognises returns False at once, and a file
    ''' DAO cannot open goes to FormatBad, which returns True.
    ''' </summary>
    Public Function VerifyFormat(ByVal newdb As String, Optional ByVal Data As String = "") As Boolean
        Dim Result As Object = False
        Dim dbe As New DAO.DBEngineClass
        Dim tdf As DAO.TableDef
        Dim f As DAO.Field
        Dim df As DAO.Field
        Dim fnew As DAO.Field
        Dim fIndex As Integer = -1

        Dim bMissingTable As Boolean = False
        Dim bMissingField As Boolean = False
        Dim bRewriteFields As Boolean = False
        Dim bRewriteTable As Boolean = False

        Dim newdatabase As DAO.Database
        Dim olddatabase As DAO.Database
        Dim newtable As DAO.TableDef
        Dim rs As DAO.Recordset
        If Is2007(newdb) = True Then
            Return Result
        End If
        dbe.SystemDB = "system.mdw"
        My.Application.DoEvents()
        On Error GoTo FormatBad
        ' The file is opened exclusive and writable, so no other session can hold it while it may
        ' be rebuilt.
        newdatabase = dbe.OpenDatabase(newdb, True, False)
        On Error GoTo 0

        'first, verify top of the pyramid tables
        If Data = "" Then
            ' The model is read from guSystemPath here, while CopyDatabasetoNewFormat copies the
            ' one under guBasePath's System folder.
            olddatabase = dbe.OpenDatabase(Path.Combine(guSystemPath, "Model.mdb"))
            ' From here until the table scan, any error, including a missing dbDefault table or
            ' Version field, goes to TryOlder and is treated as an older-format file.
            On Error GoTo TryOlder

            rs = newdatabase.OpenRecordset("dbDefault")
            rs.MoveFirst()
            If rs.Fields("Version").Value < "10" Then
                GoTo TryOlder
            ElseIf rs.Fields("Version").Value >= "10" Then
                ' OK
            End If
            ' compare Versions
            rs.Close()
            rs = Nothing
        ElseIf Data = "System" Then
            ' Checked against the same model, without the version check.
            olddatabase = dbe.OpenDatabase(Path.Combine(guSystemPath, "Model.mdb"))
        ElseIf Data = "Tickler" Then
        End If

        frmMain.UpdateProgressbar(0, "Validating database...")
        Dim divPercent As Double
        ' Max with 1 keeps the per-table share finite when the model has no tables.
        divPercent = 100 / Max(olddatabase.TableDefs.Count, 1) ' TableDef count
        Dim ipercent
        ipercent = 0

        ' The first pass tests only existence: indexing a table the file lacks raises an error,
        ' MissingTable sets bMissingTable, and Resume Next carries on to the Exit For.
        On Error GoTo MissingTable
        For Each tdf In olddatabase.TableDefs
            If newdatabase.TableDefs(tdf.Name) Is Nothing Then

            End If
            If bMissingTable Then Exit For

        Next
        On Error GoTo 0
        ' Once the first pass has found every model table, this pass can index
        ' newdatabase.TableDefs directly.
        If Not bMissingTable Then
            For Each tdf In olddatabase.TableDefs
                If Not tdf.Name.Contains("Msys") Then
                    ' system and defaults tables are empty. no way to test anyway

                    bMissingTable = False
                    If newdatabase.TableDefs(tdf.Name) Is Nothing Then
                        bMissingTable = True
                        Exit For
                    End If
                    newtable = newdatabase.TableDefs(tdf.Name)
                    Debug.Print(tdf.Name)
                    ' Each model field is looked up by name, ignoring case; the first difference
                    ' found ends the scan of this table.
                    For Each df In tdf.Fields
                        bMissingField = True

                        For Each fnew In newtable.Fields

                            If fnew.Name.ToUpper = df.Name.ToUpper Then
                                bMissingField = False
                                Exit For
                            End If
                        Next

                        If Not bMissingField Then
                            If df.Type = fnew.Type Then
                                'same type
                                'check for expanded length
                                If df.Type = DAO.DataTypeEnum.dbText Then
                                    If df.Size <> fnew.Size Then
                                        bRewriteFields = True
                                        Exit For
                                    End If
                                    If df.AllowZeroLength And Not fnew.AllowZeroLength Then
                                        bRewriteFields = True
                                        Debug.Print(tdf.Name.ToString & df.Name.ToString)
                                        Exit For
                                    End If
                                End If
                            Else
                                ' A type change sets bRewriteTable, which ends this table's field
                                ' scan. It does not end the table loop, since the checks below do
                                ' not test it, so later tables are still validated.
                                bRewriteTable = True
                                Debug.Print(tdf.Name.ToString & df.Name.ToString)
                                Exit For
                            End If
                        End If
                        ' need to check properties
                        If bRewriteFields Or bMissingField Or bMissingTable Then Exit For
                    Next

                    ipercent = ipercent + divPercent
                    If bRewriteFields Or bMissingField Or bMissingTable Then
                        frmMain.UpdateProgressbar(ipercent, "Format out of date. Preparing to update...")
                        Exit For
                    End If
                    frmMain.UpdateProgressbar(ipercent, "Table '" & tdf.Name.ToString & "' Validated...")
                End If
            Next
        End If

        ' Any difference triggers a rebuild. Both databases are closed first because
        ' CopyDatabasetoNewFormat deletes and replaces the file.
        If bRewriteTable Or bRewriteFields Or bMissingField Or bMissingTable Then
            newdatabase.Close()
            olddatabase.Close()
            newdatabase = Nothing
            olddatabase = Nothing
            newtable = Nothing
            If CopyDatabasetoNewFormat(newdb) = True Then
                frmMain.UpdateProgressbar(100, "Database Validated.")
                Result = True
            Else
                frmMain.UpdateProgressbar(0, "Database update failed.")
                Result = False
            End If
        Else
            frmMain.UpdateProgressbar(100, "Database Validated.")
            Result = True
        End If
        ' FixProblems runs whether the file matched, was rebuilt or failed to rebuild.
        FixProblems(newdb)
        ' The handles may already be closed and cleared by the rebuild branch, so cleanup ignores
        ' errors.
        On Error Resume Next
        If Not newdatabase Is Nothing Then
            newdatabase.Close()
        End If
        newdatabase = Nothing
        If Not olddatabase Is Nothing Then
            olddatabase.Close()
        End If
        olddatabase = Nothing
        dbe = Nothing
        VerifyFormat = Result
        Exit Function

' Reached for a failed version test or any error while reading dbDefault; the user is sent to the
' Import Wizard and the result is False.
TryOlder:
        MsgBox("This database appears to have been created in an earlier version of BRIDEVIK." & vbCrLf & _
               "Please run the Import Wizard to move the data into a new BRIDEVIK 10 database.", MsgBoxStyle.OkOnly, "Open Database")
        If Not IsNothing(rs) Then rs.Close()
        rs = Nothing
        newdatabase.Close()
        newdatabase = Nothing
        olddatabase.Close()
        olddatabase = Nothing
        dbe = Nothing
        VerifyFormat = False
        Exit Function

' Reached when newdb cannot be opened; the handles are released and True is returned without
' validation.
FormatBad:
        If Not IsNothing(rs) Then rs.Close()
        rs = Nothing
        If Not IsNothing(newdatabase) Then newdatabase.Close()
        If Not IsNothing(olddatabase) Then olddatabase.Close()
        olddatabase = Nothing
        newdatabase = Nothing
        dbe = Nothing
        VerifyFormat = True
        Exit Function

MissingTable:
        bMissingTable = True
        Resume Next

    End Function
    ''' <summary>
    ''' Rebuilds indexes on td from coli, then relations on db from colr, reading the arrays made by
    ''' StoreandDeleteIndexes and RecordRelationInfo. Entries with the same name must be adjacent:
    ''' each new name appends the index or relation built so far and starts another, and the last
    ''' one is appended after the loop. Example: entries ("PK", …, "A") and ("PK", …, "B") become
    ''' one index PK on A and B.
    ''' </summary>
    Public Sub RestoreIndexes(ByRef coli As Collection, ByRef colr As Collection, ByRef db As DAO.Database, ByRef td As DAO.TableDef)
        Dim idx As DAO.Index
        Dim fld, prevFld As DAO.Field
        Dim rel, prevRel As DAO.Relation
        Dim prevName As String
        Dim i, r As Object
        Try
            prevName = ""
            For Each i In coli
                If i(0) <> prevName Then
                    If Not idx Is Nothing Then
                        td.Indexes.Append(idx)
                    End If
                    idx = td.CreateIndex(i(0))
                    prevName = i(0)
                    ' Index flags come from the first entry of each name; later entries with that
                    ' name add only their field.
                    idx.Primary = i(1)
                    idx.Unique = i(2)
                    idx.Required = i(3)
                    idx.IgnoreNulls = i(4)
                    idx.Clustered = i(5)
                End If
                fld = idx.CreateField(i(6))
                fld.Attributes = i(7)
                idx.Fields.Append(fld)
            Next
            'Finalize
            If Not idx Is Nothing Then
                td.Indexes.Append(idx)
            End If
            fld = Nothing
            idx = Nothing
            ' td is ByRef, so this clears the caller's variable as well.
            td = Nothing
            prevName = ""
            fld = Nothing
            rel = Nothing
            ' Relations are rebuilt after the indexes, since a relation's primary-side fields need
            ' a unique index.
            For Each r In colr
                If r(0) <> prevName Then
                    If Not rel Is Nothing Then
                        db.Relations.Append(rel)
                    End If
                    ' The arguments are name, table, foreign table and attributes, taken from
                    ' positions 0, 2, 3 and 1 of the entry.
                    rel = db.CreateRelation(r(0), r(2), r(3), r(1))
                    prevName = r(0)
                End If
                fld = rel.CreateField(r(4))
                fld.ForeignName = r(5)
                rel.Fields.Append(fld)
            Next
            'Finalize
            If Not rel Is Nothing Then
                db.Relations.Append(rel)
            End If
            fld = Nothing
            rel = Nothing
        Catch ex As Exception
            ' Any failure stops the restore part way; whatever was appended before it stays.
            MsgBox(Err.Description & vbCrLf & "Error restoring indexes")
        End Try
    End Sub
    ''' <summary>
    ''' Saves and removes every relation that has TableName on either side, then every index on the
    ''' table not marked Foreign. RestoreIndexes later puts them back from colI and colR.
    ''' </summary>
    Public Sub StoreandDeleteIndexes(ByRef colI As Collection, ByRef colR As Collection, ByRef DB As DAO.Database, ByVal TableName As String)
        Dim f As DAO.Field
        Dim rel As DAO.Relation
        Dim i As DAO.Index
        Dim td As DAO.TableDef
        Dim n As Integer
        On Error GoTo ErrHandler
        f = Nothing
        td = DB.TableDefs(TableName)
        ' Both loops run backwards because deleting an item shifts the positions of the items
        ' after it.
        For n = DB.Relations.Count - 1 To 0 Step -1
            rel = DB.Relations(n)
            If rel.Table = TableName Then
                RecordRelationInfo(rel, colR)
                DB.Relations.Delete(rel.Name)
            ElseIf rel.ForeignTable = TableName Then
                RecordRelationInfo(rel, colR)
                DB.Relations.Delete(rel.Name)
            End If
        Next
        For n = td.Indexes.Count - 1 To 0 Step -1
            i = td.Indexes(n)
            If Not i.Foreign Then
                For Each f In i.Fields
                    ' One entry is made per index field, each repeating the index's flags, which
                    ' is what lets RestoreIndexes group entries by name.
                    colI.Add(MakeArray(i.Name, i.Primary, i.Unique, i.Required, i.IgnoreNulls, i.Clustered, f.Name, f.Attributes))
                Next
                td.Indexes.Delete(i.Name)
            End If
        Next
        td.Fields.Refresh()
        Exit Sub
ErrHandler:
        ' Error 91 (object variable not set) is passed over silently. Every error resumes at the
        ' next statement, so one bad item does not stop the rest.
        If Err.Number <> 91 Then
            MsgBox(Err.Description & vbCrLf & "Error restoring indexes")
        End If
        Resume Next
    End Sub
    ''' <summary>
    ''' Adds one array per relation field, in R_ constant order. colR is passed ByVal, but it is a
    ''' reference, so the caller's Collection receives the entries. Any error ends the sub quietly.
    ''' </summary>
    Private Sub RecordRelationInfo(ByVal R As DAO.Relation, ByVal colR As Collection)
        Dim f As DAO.Field
        On Error GoTo ErrHandler
        For Each f In R.Fields
            colR.Add(MakeArray(R.Name, R.Attributes, R.Table, R.ForeignTable, f.Name, f.ForeignName))
        Next
        Exit Sub
ErrHandler:

    End Sub
    Private Sub RecordIndexInfo(ByVal I As DAO.Index, ByVal colI As Collection)
    End Sub
    ''' <summary>
    ''' Probes for a field by indexing td.Fields and checking Err. Err is cleared before and after,
    ''' so no error state is left for the caller.
    ''' </summary>
    Private Function IsField(ByVal td As DAO.TableDef, ByVal FieldName As String) As Boolean
        Dim f As DAO.Field
        Err.Clear()
        On Error Resume Next
        f = td.Fields(FieldName)
        IsField = (Err.Number = 0)
        Err.Clear()
    End Function
    ''' <summary>
    ''' Packs its arguments into one Object array, so a single Collection.Add stores a whole entry.
    ''' </summary>
    Private Function MakeArray(ByVal ParamArray X() As Object) As Object
        Return X
    End Function

    ''' <summary>
    ''' Creates a database by copying the model to Path\FileName and returns True when the copy
    ''' succeeds. If the file exists the user is asked first; answering No returns False and leaves
    ''' the file untouched.
    ''' </summary>
    Public Function CreateNewDatabase(ByVal Path As String, ByVal FileName As String, ByVal pwd As String) As Boolean
        ' Return True or false
        ' IF False, display the result
        ' path and model are required
        Dim bResult As Boolean = False
        Dim newdb As String = System.IO.Path.Combine(Path, FileName)
        ' The test looks for ".MDB" anywhere in the path, ignoring case: "Rent" becomes
        ' "Rent.mdb", while "Rent.mdb.bak" is left as is.
        If Not newdb.ToUpper.Contains(".MDB") Then
            newdb = newdb & ".mdb"
        End If
        'bridevik.mdb is the master system db. The model is the base for a location file.
        Dim basepath As String = modGeneral.guBasePath
        Dim modeldb As String = System.IO.Path.Combine(basepath, "system\Model.mdb")
        Dim bVerified As Boolean = True

        ' if new, copy model to new location
        If System.IO.File.Exists(newdb) Then
            If MsgBox("The file '" & newdb & "' already exists." & vbCrLf & vbCrLf & _
                "Do you want to replace it? (All data in the current file wil be lost.)", MsgBoxStyle.YesNo, "Create New BRIDEVIK Database") = MsgBoxResult.No Then
                bVerified = False
            End If
        End If
        My.Application.DoEvents()

        If bVerified Then
            Try
                ' bVerified is always True inside this branch, so the overwrite flag lets
                ' File.Copy replace the file the user agreed to lose.
                System.IO.File.Copy(modeldb, newdb, bVerified)
                bResult = True

            Catch exL As Exception
                MsgBox("There's a problem with the path or name for the new database. Please change it and try again.", MsgBoxStyle.OkOnly, "Import BRIDEVIK 2007 Database")

            End Try
        End If
        Return bResult
    End Function

    ''' <summary>
    ''' Returns True only when the file exists, opens, and has a Defaults table. A file that cannot
    ''' be opened jumps to skip and gives False; a missing Defaults table raises, jumps to
    ''' NoDefaults, and the database is still closed.
    ''' </summary>
    Public Function Is2007(ByVal OldDB As String) As Boolean
        Dim dbe As New DAO.DBEngineClass
        dbe.SystemDB = "system.mdw"
        Dim olddatabase As DAO.Database
        Dim IS2007inner As Boolean = False

        Dim newtable As DAO.TableDef
        If System.IO.File.Exists(OldDB) Then
            On Error GoTo skip
            olddatabase = dbe.OpenDatabase(OldDB)
            On Error GoTo NoDefaults
            If Not (olddatabase.TableDefs("Defaults") Is Nothing) Then
                IS2007inner = True
            End If
NoDefaults:
            On Error GoTo 0
            olddatabase.Close()
        End If
skip:
        olddatabase = Nothing
        dbe = Nothing
        Is2007 = IS2007inner
    End Function
    ' routine to correct database problems. Errors during prior vewrsions, etc...
    Public Sub FixProblems(ByVal Newdb As String)
        ' Opens Newdb on its own engine and runs a fixed series of repairs in this order: check
        ' cash accounts, zero Trans rows, Trans rounding, Tcharge AmtApplied, Insurance tenants
        ' and CAM accounts. One Try wraps them all, so an error in any step skips the steps after
        ' it. The closes at the end each have their own Try, since some recordsets may already be
        ' closed or never opened.
        Dim dbe As New DAO.DBEngineClass
        Dim olddatabase As DAO.Database
        olddatabase = dbe.OpenDatabase(Newdb)

        Dim rs3, rs2, rs As DAO.Recordset
        rs = olddatabase.OpenRecordset("select * from Checks order by Entry_Date ASC")
        Dim bNeedsUpdate As Boolean = False


        frmMain.UpdateProgressbar(100, "Cleaning up database...")
        Dim i As Integer = 0
        Dim csql As String
        Dim acct As String
        Try

            ' Sampling pass: at most the first 75 checks by entry date are examined. If none of
            ' them has a check item whose Cash_Account is null or differs from the check's, the
            ' repair pass below is skipped entirely.
            While Not rs.EOF And i < 75
                csql = "Select * from checkitems where Check_Id = '" & rs.Fields("ID").Value.ToString.Substring(7, 36) & "'"
                rs2 = olddatabase.OpenRecordset(csql)
                acct = rs.Fields("Cash_Account").Value.ToString
                bNeedsUpdate = False
                Do While Not rs2.EOF
                    If IsDBNull(rs2.Fields("Cash_Account").Value) Then
                        bNeedsUpdate = True
                        Exit Do
                    ElseIf rs2.Fields("Cash_Account").Value <> acct Then
                        bNeedsUpdate = True
                        Exit Do
                    End If
                    rs2.MoveNext()
                Loop
                i = i + 1

                rs2.Close()

                ' Leaving before MoveNext keeps rs on the first inconsistent check, so the repair
                ' pass starts there and does not revisit the consistent checks before it.
                If bNeedsUpdate Then Exit While
                rs.MoveNext()
            End While

            If bNeedsUpdate Then
                While Not rs.EOF
                    ' Errors are swallowed per check so one bad row does not stop the rest of the
                    ' repair pass.
                    Try

                        csql = "Select * from checkitems where Check_Id = '" & rs.Fields("ID").Value.ToString.Substring(7, 36) & "'"
                        rs2 = olddatabase.OpenRecordset(csql)

                        acct = rs.Fields("Cash_Account").Value.ToString
                        ' A check with no cash account takes Acct_Cash from its checkbook, found
                        ' through the check's Group_ID, before its items are aligned.
                        If acct = "" Then
                            rs3 = olddatabase.OpenRecordset("Select * from Checkbook where ID ='" & rs.Fields("Group_ID").Value.ToString.Substring(7, 36) & "'")
                            acct = CType(rs3.Fields("Acct_Cash").Value, String)
                            rs3.Close()
                            rs.Edit()
                            rs.Fields("Cash_Account").Value = acct
                            rs.Update(1)
                        End If
                        bNeedsUpdate = False
                        ' Every item then gets the check's account. Example: a check on account
                        ' 1000 with items holding null and 1010 leaves both items on 1000.
                        Do While Not rs2.EOF
                            If IsDBNull(rs2.Fields("Cash_Account").Value) Then
                                rs2.Edit()
                                rs2.Fields("Cash_Account").Value = acct
                                rs2.Update(1)
                            ElseIf rs2.Fields("Cash_Account").Value <> acct Then
                                rs2.Edit()
                                rs2.Fields("Cash_Account").Value = acct
                                rs2.Update(1)
                            End If
                            rs2.MoveNext()
                        Loop
                        rs2.Close()
                    Catch ex As Exception
                    End Try
                    My.Application.DoEvents()
                    rs.MoveNext()
                End While
            End If
            ' Deletes Trans rows where credit, debit and total are all zero, except rows whose
            ' Source_CD is 'BF'.
            rs2 = olddatabase.OpenRecordset("SELECT * FROM TRANS WHERE CREDIT=0 AND DEBIT=0 AND tOTAL_aMT = 0 and Source_CD <> 'BF'")
            Do While Not rs2.EOF
                rs2.Delete()
                rs2.MoveNext()
            Loop
            Try
                rs2.Close()
            Catch ex As Exception
            End Try

            rs2 = olddatabase.OpenRecordset("trans")
            Do While Not rs2.EOF
                ' Credit and Debit are rounded to two decimals where they carry more, so 10.126
                ' becomes 10.13; rows already rounded are not written.
                If rs2.Fields("Credit").Value <> System.Math.Round(rs2.Fields("Credit").Value, 2) Then
                    rs2.Edit()
                    Debug.Print(CType(rs2.Fields("Credit").Value, String))
                    rs2.Fields("Credit").Value = System.Math.Round(rs2.Fields("Credit").Value, 2)
                    rs2.Update(1)
                End If
                If rs2.Fields("Debit").Value <> System.Math.Round(rs2.Fields("Debit").Value, 2) Then
                    rs2.Edit()
                    Debug.Print(CType(rs2.Fields("Debit").Value, String))
                    rs2.Fields("Debit").Value = System.Math.Round(rs2.Fields("Debit").Value, 2)
                    rs2.Update(1)
                End If
                rs2.MoveNext()
            Loop
            Try
                rs2.Close()
            Catch ex As Exception
            End Try
            ' Type 1 charges with AmtApplied of -1 are set to 0.
            rs2 = olddatabase.OpenRecordset("SELECT * FROM Tcharge WHERE type =1 and  AmtApplied =-1")
            Do While Not rs2.EOF
                rs2.Edit()
                rs2.Fields("AmtApplied").Value = 0
                rs2.Update(1)
                rs2.MoveNext()
            Loop
            Try
                rs2.Close()
            Catch ex As Exception
            End Try
            rs2 = olddatabase.OpenRecordset("SELECT * from Insurance where isnull(Tenant_ID)")
            Do While Not rs2.EOF
                rs2.Edit()
                ' The GUID is written as text in the {guid {...}} form, the same form the lookups
                ' above strip with Substring(7, 36).
                rs2.Fields("Tenant_ID").Value = "{guid {" & System.Guid.Empty.ToString & "}}"

                rs2.Update(1)
                rs2.MoveNext()
            Loop
            Try
                rs2.Close()
            Catch ex As Exception
            End Try
            ' Master CAM rows are those whose Property_ID equals Group_ID. Each one's Account is
            ' copied to the property-level CAM rows with the same group and MasterID, and to type
            ' 8 charges with that CAMID dated after the query's cutoff.
            rs2 = olddatabase.OpenRecordset("SELECT * from Otheraccts where CAM and Property_ID =  Group_id")
            Do While Not rs2.EOF
                rs3 = olddatabase.OpenRecordset("Select * from Otheraccts where Group_ID = '" & rs2.Fields("Group_ID").Value.ToString.Substring(7, 36) & "' and CAM and  Property_ID <>  Group_id and MasterId = " & rs2.Fields("MasterID").Value.ToString)
                Do While Not rs3.EOF
                    If IsDBNull(rs3.Fields("Account").Value) Then
                        rs3.Edit()
                        rs3.Fields("Account").Value = rs2.Fields("account").Value
                        rs3.Update(1)
                    ElseIf rs3.Fields("Account").Value <> rs2.Fields("account").Value Then
                        rs3.Edit()
                        rs3.Fields("Account").Value = rs2.Fields("account").Value
                        rs3.Update(1)
                    End If


                    rs3.MoveNext()
                Loop
                rs3.Close()

                rs3 = olddatabase.OpenRecordset("Select * from Tcharge where Group_ID = '" & rs2.Fields("Group_ID").Value.ToString.Substring(7, 36) & "' and type = 8  and CAMID = " & rs2.Fields("MasterID").Value.ToString & " and Chg_date >#8/1/2009#")
                Do While Not rs3.EOF
                    If IsDBNull(rs3.Fields("Account").Value) Then
                        rs3.Edit()
                        rs3.Fields("Account").Value = rs2.Fields("account").Value
                        rs3.Update(1)
                    ElseIf rs3.Fields("Account").Value <> rs2.Fields("account").Value Then
                        rs3.Edit()
                        rs3.Fields("Account").Value = rs2.Fields("account").Value
                        rs3.Update(1)
                    End If

                    rs3.MoveNext()
                Loop
                rs3.Close()
                rs2.MoveNext()
            Loop
            Try
                rs3.Close()
            Catch ex As Exception
            End Try

            rs3 = Nothing
            rs2 = Nothing
        Catch ex As Exception

        End Try
        Try
            rs.Close()
        Catch ex As Exception
        End Try
        Try
            rs2.Close()
        Catch ex As Exception
        End Try
        Try
            rs3.Close()
        Catch ex As Exception
        End Try
        Try
            olddatabase.Close()
        Catch ex As Exception
        End Try
        rs = Nothing
        rs2 = Nothing
        rs3 = Nothing
        olddatabase = Nothing
        dbe = Nothing
    End Sub

End Module
