' Copies every row of the source database's MICR table into the new database's MICR table, one row
' per checkbook group and account. Each row is built from three sources: the MICR row itself, the
' Defaults row for its group (for the next check number), and the current row of the source System
' table (for the shared print settings). Progress goes to frmImport.UpdateStep as a running
' percentage. An error on one row is swallowed, and the loop goes on to the next row. The
' recordsets are closed at the end and True is returned.
#Region "Imports"
Imports DAO
#End Region

Partial Module modImport2007
    Public Function AppendMICR(ByVal srcdb As Database, ByVal newdb As Database) As Boolean
        Dim rsSrc As Recordset, rs As Recordset, rsMICR As Recordset, rsSYS As Recordset
        Dim strBuff As String
        Dim lngAccount As Integer, strGroup As String
        Dim dblValue As Double, dblStep As Double, dblCheckNbr As Double
        Dim gGroupID As System.Guid
        Dim lReturn As Boolean

        lReturn = False
        rsSrc = srcdb.OpenRecordset("MICR")
        ' rsSYS is never moved, so the single record it opens on supplies the font, alignment,
        ' skew, size, zero-fill and check-type settings for every imported row.
        rsSYS = srcdb.OpenRecordset("System")

        If (rsSrc.RecordCount > 0) Then
            ' Moving to the last record and back makes DAO report the full RecordCount, which the
            ' progress step below depends on.
            rsSrc.MoveLast()
            rsSrc.MoveFirst()
            frmImport.UpdateStep(0)
            ' With 4 source rows the step is 25. The first update shows 25 before any row is
            ' processed, and each finished row adds another 25.
            If rsSrc.RecordCount > 0 Then dblStep = 100 / rsSrc.RecordCount Else dblStep = 100
            dblValue = dblStep
            frmImport.UpdateStep(dblValue)
            If (rsSrc.RecordCount > 0) Then
                Do Until rsSrc.EOF = True
                    Try
                        'this will be the checking account
                        If Not rs Is Nothing Then rs.Close() : rs = Nothing
                        ' The Defaults row is matched on the first two characters of Group_cash,
                        ' with any single quotes doubled. A Group_cash shorter than two characters
                        ' makes Substring throw, and the outer Catch skips that row.
                        rs = srcdb.OpenRecordset("Select * from Defaults where grp_ID = '" & Replace(rsSrc.Fields("Group_cash").Value.ToString().Substring(0, 2), "'", "''") & "'")
                        If rs.RecordCount > -1 Then
                            ' If Defaults has no matching row, reading Next_Check raises DAO's
                            ' no-current-record error and the row is skipped. A null Next_Check
                            ' falls back to 1000.
                            If Not IsDBNull(rs.Fields("Next_Check").Value) Then
                                dblCheckNbr = rs.Fields("Next_Check").Value
                            Else
                                dblCheckNbr = 1000
                            End If
                            ' Group_Cash "AB123" gives group "AB" and account 123. Val turns a
                            ' non-numeric remainder into 0.
                            strGroup = Left(rsSrc.Fields("Group_Cash").Value, 2)
                            lngAccount = Val(Mid(rsSrc.Fields("Group_Cash").Value, 3))
                            gGroupID = GetID(strGroup, "Checkbook")
                            strBuff = "select * from MICR where Group_ID='" & gGroupID.ToString & "' and Account = '" & lngAccount.ToString & "'"

                            ' On the first pass rsMICR is still Nothing, so Close throws and the
                            ' error is ignored. On later passes this closes the previous row's
                            ' recordset.
                            Try
                                rsMICR.Close()
                            Catch exMicr As Exception
                                'skip - probably not open
                            End Try
                            rsMICR = newdb.OpenRecordset(strBuff)
                            With rsMICR
                                ' Only an exact single match is edited. Zero or several matches
                                ' add a new row, whose Group_ID is written in the "{guid {...}}"
                                ' literal form.
                                If (rsMICR.RecordCount <> 1) Then .AddNew() : .Fields("Group_ID").Value = "{guid {" & gGroupID.ToString & "}}" : .Fields("Account").Value = lngAccount Else .Edit()
                                .Fields("NextCheckNbr").Value = dblCheckNbr
                                .Fields("Print_Check_Number").Value = True
                                If Not IsDBNull(rsSrc.Fields("Acct_Name").Value) Then .Fields("Acct_Name").Value = rsSrc.Fields("Acct_Name").Value
                                If Not IsDBNull(rsSrc.Fields("Acct_Name1").Value) Then .Fields("Acct_Name1").Value = rsSrc.Fields("Acct_Name1").Value
                                If Not IsDBNull(rsSrc.Fields("Acct_Addr1").Value) Then .Fields("Acct_Addr1").Value = rsSrc.Fields("Acct_Addr1").Value
                                If Not IsDBNull(rsSrc.Fields("Acct_Addr2").Value) Then .Fields("Acct_Addr2").Value = rsSrc.Fields("Acct_Addr2").Value
                                If Not IsDBNull(rsSrc.Fields("Acct_MISC").Value) Then .Fields("Acct_MISC").Value = rsSrc.Fields("Acct_MISC").Value
                                If Not IsDBNull(rsSrc.Fields("Bank_Name").Value) Then .Fields("Bank_Name").Value = rsSrc.Fields("Bank_Name").Value
                                If Not IsDBNull(rsSrc.Fields("Bank_Addr1").Value) Then .Fields("Bank_Addr1").Value = rsSrc.Fields("Bank_Addr1").Value
                                If Not IsDBNull(rsSrc.Fields("Bank_Addr2").Value) Then .Fields("Bank_Addr2").Value = rsSrc.Fields("Bank_Addr2").Value
                                If Not IsDBNull(rsSrc.Fields("Bank_ABA_Number").Value) Then .Fields("Bank_ABA_Number").Value = rsSrc.Fields("Bank_ABA_Number").Value
                                If Not IsDBNull(rsSrc.Fields("Transit_Number").Value) Then .Fields("Transit_Number").Value = rsSrc.Fields("Transit_Number").Value
                                If Not IsDBNull(rsSrc.Fields("On_Us_Number").Value) Then .Fields("On_Us_Number").Value = rsSrc.Fields("On_Us_Number").Value
                                ' A LeadZero of 0 maps to False, and any other value maps to True.
                                If Not IsDBNull(rsSYS.Fields("LeadZero").Value) Then .Fields("Zerofill").Value = IIf(rsSYS.Fields("LeadZero").Value = 0, False, True)
                                .Fields("Number_Signatures").Value = 1
                                .Fields("Print_Check_Amount").Value = False
                                If Not IsDBNull(rsSrc.Fields("MICR_Check_Width").Value) Then .Fields("MICR_Check_Width").Value = rsSrc.Fields("MICR_Check_Width").Value
                                If Not IsDBNull(rsSYS.Fields("MICR_Font").Value) Then .Fields("MICR_font").Value = rsSYS.Fields("MICR_Font").Value
                                If Not IsDBNull(rsSYS.Fields("CheckAlignment").Value) Then .Fields("Vertical_Align").Value = rsSYS.Fields("CheckAlignment").Value
                                If Not IsDBNull(rsSYS.Fields("MICR_Skew").Value) Then .Fields("MICR_Skew").Value = rsSYS.Fields("MICR_Skew").Value
                                If Not IsDBNull(rsSYS.Fields("MICR_Size").Value) Then .Fields("MICR_Size").Value = rsSYS.Fields("MICR_Size").Value
                                .Fields("MICR").Value = False
                                ' Check_Style stays 0 unless System has a Check_Type, which is
                                ' trimmed and upper-cased before being passed to GetCheckStyle.
                                .Fields("Check_Style").Value = 0

                                If Not IsDBNull(rsSYS.Fields("Check_Type").Value) Then .Fields("Check_Style").Value = GetCheckStyle((rsSYS.Fields("Check_Type").Value).ToString.ToUpper().Trim)
                                ' Only "R" maps to 1, and every other value maps to 0.
                                If Not IsDBNull(rsSrc.Fields("Place_Check_Number").Value) Then .Fields("Place_Check_Number").Value = IIf(rsSrc.Fields("Place_Check_Number").Value = "R", 1, 0)
                                .Fields("Date_Update").Value = Now()
                                .Fields("Updated_by").Value = gUser.Name
                                ' If any assignment above throws, Update is never reached. The
                                ' pending AddNew or Edit is then dropped when rsMICR is closed on
                                ' the next pass or at the end.
                                .Update()
                            End With
                        Else
                            'no defaults
                        End If
                    Catch exMain As Exception
                    End Try
                    ' The cursor advances outside the Try, so a failed row is still passed over
                    ' rather than retried forever.
                    rsSrc.MoveNext()
                    dblValue += dblStep
                    frmImport.UpdateStep(dblValue)
                Loop
            End If
        End If
        ' rs and rsMICR stay Nothing when the MICR table is empty, hence the checks. rsSYS and
        ' rsSrc were always opened above.
        If Not rs Is Nothing Then rs.Close()
        rsSYS.Close()
        rsSrc.Close()
        If Not rsMICR Is Nothing Then
            rsMICR.Close()
            rsMICR = Nothing
        End If
        rs = Nothing
        rsSYS = Nothing
        rsSrc = Nothing
        lReturn = True
        Return lReturn
    End Function


End Module
