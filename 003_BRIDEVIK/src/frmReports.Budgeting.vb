' Builds the rows of a budget-versus-actual operating statement for one property, or for all
' properties combined, into a working recordset that a report reads. The property's heading row
' goes to tbloutprop first. tblGL is then walked in order: each income or expense account inside
' tblck's range becomes a detail row, and header, subtotal and total flags produce label,
' grouped-sum and section-total rows. Running sums per chart level are kept in curTTS, rolled up
' one level at each subtotal and folded into level 0 at each total. The income and expense totals
' feed a closing net profit row, so the sums are right only when each group's accounts come before
' its subtotal and total in tblGL.
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports DAO
Imports DAO.UpdateTypeEnum
Imports GNWizard
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms
Imports ICSharpCode.SharpZipLib.Core
Imports System.Math
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' Appends one property's statement rows to tblWorking. tblck supplies the fiscal start and the
    ''' income and expense account bounds from its current record. tblGL is rewound and read to EOF,
    ''' so its position on entry does not matter. startdate1 and enddate1 bound the first pair of
    ''' columns.
    ''' </summary>
    Public Sub BudgetingContent(ByVal tblWorking As Recordset, ByRef tblck As Recordset, ByRef tblGL As Recordset, ByRef srcdb As DAO.Database, ByRef tbloutprop As Recordset, ByRef tblProperties As Recordset, ByVal startdate1 As Date, ByVal enddate1 As Date)
        Dim lngAccount As Long
        Dim curHeaderGL As Decimal = 0
        Dim curHeaderBudg As Decimal = 0
        Dim curTTlGL As Decimal = 0
        Dim curTTlBudg As Decimal = 0
        Dim intLevel As Integer
        ' Sums indexed by measure and chart level. Measure 1 is the period actual, 2 the period
        ' budget or comparison figure, 3 the actual over dtStart..dtEnd, and 4 the budget over
        ' that range. Measure index 0 is never used.
        Dim curTTS(4, 1) As Decimal
        Dim curPCNT As Decimal
        Dim curPCNT2 As Decimal
        Dim lngRow As Long = 0
        Dim dtEnd As Date
        Dim dtStart As Date
        Dim findID As Guid
        Dim strLevel As String
        Dim propertyname As String = ""
        Dim tblLvls As Recordset
        Dim tblworking2 As Recordset
        Dim tblbs As Recordset
        Dim ttlIGL As Decimal = 0
        Dim ttlEGL As Decimal = 0
        Dim ttlIBUDG As Decimal = 0
        Dim ttlEBUDG As Decimal = 0
        Dim ttlImGL As Decimal = 0
        Dim ttlImBUDG As Decimal = 0
        Dim previousTTl As Decimal
        Dim currentVar As Decimal
        Dim expenseUnder As Decimal

        Dim ckID As Guid

        lngRow = 0
        ' ReDim gives a fresh all-zero array, so no sums carry over from an earlier call.
        ReDim curTTS(4, 1)

        ttlIGL = 0
        ttlIBUDG = 0

        ' This group value is passed to every balance, budget and comparison lookup below.
        ckID = UsrPropSelect1.Group

        ' Consolidated runs use Guid.Empty as the property key for the lookups and the PropertyID
        ' strings.
        If ckConsolidate.Checked = True Then
            findID = System.Guid.Empty
        Else
            ' The stored ID has the same form the code writes, "{guid {" followed by the GUID and
            ' "}}". That prefix is 7 characters, so Substring(7, 36) takes the 36-character GUID
            ' text.
            findID = New Guid(tblProperties.Fields("ID").Value.ToString.Substring(7, 36))
        End If

        ' Writes the heading record for this run. Only the single-property case copies address,
        ' square footage and report heading and footing.
        If ckConsolidate.Checked = False Then
            propertyname = tblProperties.Fields("Property_Name").Value
            With tbloutprop
                .AddNew()
                .Fields("PropertyID").Value = "{guid {" & findID.ToString & "}}"
                .Fields("Property_Name").Value = tblProperties.Fields("Property_Name").Value
                .Fields("Address_1").Value = tblProperties.Fields("Address_1").Value
                .Fields("Address_2").Value = tblProperties.Fields("Address_2").Value
                .Fields("City").Value = tblProperties.Fields("City").Value
                .Fields("State").Value = tblProperties.Fields("State").Value
                .Fields("Zip_Code").Value = tblProperties.Fields("Zip_Code").Value
                .Fields("Bldg_Sq_Ft").Value = tblProperties.Fields("Bldg_Sq_Ft").Value
                .Fields("Heading").Value = tblProperties.Fields("Report_Heading").Value
                .Fields("Footing").Value = tblProperties.Fields("Report_Footing").Value
                .Update(dbUpdateRegular, False)
            End With
        Else
            propertyname = "Consolidated Properties"
            With tbloutprop
                .AddNew()
                .Fields("Property_Name").Value = "Consolidated Properties"
                .Update(dbUpdateRegular, False)
            End With
        End If
        intLevel = 0

        ttlImGL = 0
        ttlImBUDG = 0

        ' Year-to-date mode widens the second pair of columns to run from the fiscal year start to
        ' the form's end date. Otherwise both column pairs cover the same dates.
        If cmbOpt1.Text = "Current and Year-to-Date" Then
            dtStart = tblck.Fields("Fiscal_Begin").Value
            ' Me.dtEnd is the form's date control, not the local variable of the same name.
            dtEnd = Me.dtEnd.Value
        Else
            dtStart = startdate1
            dtEnd = enddate1
        End If

        tblGL.MoveFirst()

        intLevel = 0
        ' Preserve may only grow the last dimension, so levels 0 to 6 are allowed. A Level value
        ' above 6 in tblGL raises an index error.
        ReDim Preserve curTTS(4, 6)

        Do While Not tblGL.EOF
            intLevel = (tblGL.Fields("Level").Value)
            lngAccount = tblGL.Fields("Account").Value

            ' Accounts outside Income_Low..Expense_High are skipped entirely, even when they carry
            ' header or total flags.
            If lngAccount >= tblck.Fields("Income_Low").Value And lngAccount <= tblck.Fields("Expense_High").Value Then
                strLevel = ""
                ' The outer test already caps the account at Expense_High, so anything above
                ' Income_High is classed as expense.
                If lngAccount <= tblck.Fields("Income_High").Value Then
                    strLevel = "I"
                ElseIf lngAccount <= tblck.Fields("Expense_High").Value Then
                    strLevel = "E"
                End If
                ' Header, subtotal and total rows are each preceded by a blank "L" spacer record.
                If tblGL.Fields("Header").Value Then
                    strLevel = "H"
                    With tblWorking
                        .AddNew()
                        .Fields("PropertyID").Value = "{guid {" & findID.ToString & "}}"
                        .Fields("RecID").Value = tblWorking.RecordCount
                        .Fields("PropertyName").Value = propertyname
                        .Fields("RecordType").Value = "L"
                        .Update(dbUpdateRegular, False)
                    End With
                ElseIf tblGL.Fields("Subtotal").Value Then
                    strLevel = "S"
                    With tblWorking
                        .AddNew()
                        .Fields("PropertyID").Value = "{guid {" & findID.ToString & "}}"
                        .Fields("RecID").Value = tblWorking.RecordCount
                        .Fields("PropertyName").Value = propertyname
                        .Fields("RecordType").Value = "L"
                        .Update(dbUpdateRegular, False)
                    End With
                ElseIf tblGL.Fields("Total").Value Then
                    strLevel = strLevel & "T"

                    'Insert a record for totals
                    With tblWorking
                        .AddNew()
                        .Fields("PropertyID").Value = "{guid {" & findID.ToString & "}}"
                        .Fields("RecID").Value = tblWorking.RecordCount
                        .Fields("PropertyName").Value = propertyname
                        .Fields("RecordType").Value = "L"
                        .Update(dbUpdateRegular, False)
                    End With
                Else
                    ' These are cleared so that an account whose lookups return zero does not show
                    ' the previous account's figures.
                    curHeaderGL = 0.0
                    curTTlGL = 0.0
                    previousTTl = 0.0
                    curTTlBudg = 0.0
                    curPCNT = 0.0
                    curPCNT2 = 0.0
                    currentVar = 0.0
                    expenseUnder = 0.0

                    'insert a detail record
                    curHeaderGL = GetBalance(startdate1, enddate1, False, lngAccount, ckID, findID, False)
                    ' In the comparative option the first budget column holds GetPreviousTTl's
                    ' "Budget" figure instead of the period budget.
                    If cmbOpt1.Text = "Comparative Operating Statement (Budget)" Then
                        previousTTl = GetPreviousTTl(lngAccount, startdate1, enddate1, ckID, findID, "Budget")
                    Else
                        previousTTl = GetBudgetTotal(startdate1, enddate1, lngAccount, ckID, findID, False)
                    End If

                    curTTlGL = GetBalance(dtStart, dtEnd, False, lngAccount, ckID, findID, False)
                    curTTlBudg = GetBudgetTotal(dtStart, dtEnd, lngAccount, ckID, findID, False)

                    ' Variance is budget minus actual. For example, a budget of 1000 against an
                    ' actual of 750 gives 250.
                    currentVar = previousTTl - curHeaderGL

                    ' In "Current and Projected" mode the last column holds the projected budget
                    ' figure, not the budget less actual.
                    If cmbOpt1.Text = "Current and Projected" Then
                        expenseUnder = GetBudgetTotal(dtStart, dtEnd, lngAccount, ckID, findID, True)
                    Else
                        expenseUnder = curTTlBudg - curTTlGL
                    End If


                    ' Both branches compute the same ratios, actual over budget times 100, and
                    ' skip the division when the divisor is zero. For example, 750 / 1000 * 100
                    ' gives 75.
                    If strLevel = "I" Then
                        If previousTTl <> 0 Then
                            curPCNT = (curHeaderGL / previousTTl) * 100
                        End If

                        If curTTlBudg <> 0 Then
                            curPCNT2 = (curTTlGL / curTTlBudg) * 100
                        End If

                    ElseIf strLevel = "E" Then
                        If previousTTl <> 0 Then
                            curPCNT = (curHeaderGL / previousTTl) * 100
                        End If

                        If curTTlBudg <> 0 Then
                            curPCNT2 = (curTTlGL / curTTlBudg) * 100
                        End If
                    End If

                    ' The detail amounts go into the bucket of the account's own level, where its
                    ' group's subtotal will read them.
                    curTTS(1, intLevel) = curTTS(1, intLevel) + curHeaderGL
                    curTTS(2, intLevel) = curTTS(2, intLevel) + previousTTl

                    curTTS(3, intLevel) = curTTS(3, intLevel) + curTTlGL
                    curTTS(4, intLevel) = curTTS(4, intLevel) + curTTlBudg
                End If


                ' And binds tighter than Or. Label, subtotal and total rows are therefore always
                ' written, and detail rows are written when they have any nonzero amount under the
                ' activity option. Under "All Accounts" every row is written, zeros included.
                If strLevel = "H" Or strLevel = "S" Or strLevel = "ET" Or strLevel = "IT" _
                    Or (curHeaderGL <> 0 Or curTTlGL <> 0 Or previousTTl <> 0 Or curTTlBudg <> 0) _
                    And cmbopt3.Text = "Only Accounts with Activity" Or cmbopt3.Text = "All Accounts" Then

                    With tblWorking
                        .AddNew()

                        ' RecID takes the recordset's count at the moment of insertion, giving
                        ' rows a rising sequence for ordering.
                        .Fields("RecID").Value = tblWorking.RecordCount
                        .Fields("PropertyName").Value = propertyname
                        .Fields("RecordType").Value = strLevel
                        ' Only plain accounts get their own computed figures. Header rows fall
                        ' through every branch and carry just a description and level.
                        If Not tblGL.Fields("Header").Value And Not tblGL.Fields("Subtotal").Value And Not tblGL.Fields("Total").Value Then
                            ' Any report option whose text contains "No Account" leaves the
                            ' account number blank.
                            If cmbOpt1.Text.Contains("No Account") = False Then .Fields("Account").Value = tblGL.Fields("Account").Value
                            .Fields("Total_1").Value = curHeaderGL
                            .Fields("Budget_1").Value = previousTTl
                            .Fields("Total_2").Value = curTTlGL
                            .Fields("Budget_2").Value = curTTlBudg
                            .Fields("percent_1").Value = curPCNT
                            .Fields("Variance_1").Value = currentVar
                            .Fields("percent_2").Value = curPCNT2
                            .Fields("Variance_2").Value = expenseUnder
                        ElseIf tblGL.Fields("Subtotal").Value Then
                            .Fields("Total_1").Value = curTTS(1, intLevel)
                            .Fields("Budget_1").Value = curTTS(2, intLevel)
                            .Fields("Total_2").Value = curTTS(3, intLevel)
                            .Fields("Budget_2").Value = curTTS(4, intLevel)
                            ' Here the percentage needs a strictly positive budget, while detail
                            ' rows only need a nonzero one.
                            If curTTS(2, intLevel) > 0 Then .Fields("percent_1").Value = (curTTS(1, intLevel) / curTTS(2, intLevel)) * 100
                            If curTTS(4, intLevel) > 0 Then .Fields("percent_2").Value = (curTTS(3, intLevel) / curTTS(4, intLevel)) * 100
                            .Fields("Variance_1").Value = curTTS(2, intLevel) - curTTS(1, intLevel)
                            .Fields("Variance_2").Value = curTTS(4, intLevel) - curTTS(3, intLevel)

                            Dim maxfun As Integer

                            ' Rolls this subtotal into its parent level, one lower. A level 0
                            ' subtotal already sits in the level 0 bucket. Outer subtotals and
                            ' the section total therefore include the inner groups.
                            maxfun = modGeneral.Max(0, intLevel - 1)

                            If intLevel > 0 Then
                                curTTS(1, maxfun) = curTTS(1, maxfun) + curTTS(1, intLevel)
                                curTTS(2, maxfun) = curTTS(2, maxfun) + curTTS(2, intLevel)
                                curTTS(3, maxfun) = curTTS(3, maxfun) + curTTS(3, intLevel)
                                curTTS(4, maxfun) = curTTS(4, maxfun) + curTTS(4, intLevel)
                            End If

                            ' The inner bucket is cleared only after it has been added to its
                            ' parent, so the next group at this level starts from zero. Level 0 is
                            ' kept for the section total.
                            If intLevel > 0 Then
                                curTTS(1, intLevel) = 0
                                curTTS(2, intLevel) = 0
                                curTTS(3, intLevel) = 0
                                curTTS(4, intLevel) = 0
                            End If

                        ElseIf tblGL.Fields("Total").Value Then
                            ' Income and expense totals read the level 0 bucket, into which the
                            ' accounts no subtotal has rolled up are folded first. Income
                            ' adds to the net figures and expense subtracts, so net = income -
                            ' expense. For example, 5000 - 3000 gives 2000.
                            For l As Integer = 1 To 6
                                ' Every level from 1 to 6 is folded into level 0 and cleared, so
                                ' sums not closed by a subtotal still reach the total.
                                For k As Integer = 1 To 4
                                    curTTS(k, 0) += curTTS(k, l)
                                    curTTS(k, l) = 0
                                Next
                            Next
                            intLevel = 0
                            If strLevel = "IT" Then
                                ttlImGL = ttlImGL + curTTS(1, intLevel)
                                ttlImBUDG = ttlImBUDG + curTTS(2, intLevel)
                                ttlIGL = ttlIGL + curTTS(3, intLevel)
                                ttlIBUDG = ttlIBUDG + curTTS(4, intLevel)
                            ElseIf strLevel = "ET" Then
                                ttlImGL = ttlImGL - curTTS(1, intLevel)
                                ttlImBUDG = ttlImBUDG - curTTS(2, intLevel)
                                ttlIGL = ttlIGL - curTTS(3, intLevel)
                                ttlIBUDG = ttlIBUDG - curTTS(4, intLevel)
                            End If

                            intLevel = 0
                            ' The section total row shows the combined level 0 bucket, using the
                            ' same percentage and variance rules as subtotals.
                            .Fields("Total_1").Value = curTTS(1, intLevel)
                            .Fields("Budget_1").Value = curTTS(2, intLevel)
                            .Fields("Total_2").Value = curTTS(3, intLevel)
                            .Fields("Budget_2").Value = curTTS(4, intLevel)
                            If curTTS(2, intLevel) > 0 Then .Fields("percent_1").Value = (curTTS(1, intLevel) / curTTS(2, intLevel)) * 100
                            If curTTS(4, intLevel) > 0 Then .Fields("percent_2").Value = (curTTS(3, intLevel) / curTTS(4, intLevel)) * 100
                            .Fields("Variance_1").Value = curTTS(2, intLevel) - curTTS(1, intLevel)
                            .Fields("Variance_2").Value = curTTS(4, intLevel) - curTTS(3, intLevel)
                            ' Level 0 is cleared after a total so the next section, such as
                            ' expenses after income, starts from zero.
                            curTTS(1, intLevel) = 0
                            curTTS(2, intLevel) = 0
                            curTTS(3, intLevel) = 0
                            curTTS(4, intLevel) = 0
                        End If


                        ' For total rows intLevel was reset to 0 above, so they are stored at
                        ' level 0 whatever tblGL says.
                        .Fields("Description").Value = tblGL.Fields("Description").Value
                        .Fields("Level").Value = intLevel
                        .Update(dbUpdateRegular, False)
                    End With
                End If
            End If

            tblGL.MoveNext()
        Loop

        ' A spacer row, the net profit row and a closing spacer row end the property's block.
        With tblWorking

            .AddNew()
            .Fields("PropertyID").Value = "{guid {" & findID.ToString & "}}"
            .Fields("RecID").Value = tblWorking.RecordCount
            .Fields("PropertyName").Value = propertyname
            .Fields("RecordType").Value = "L"
            .Update(dbUpdateRegular, False)

            .AddNew()
            .Fields("PropertyID").Value = "{guid {" & findID.ToString & "}}"
            .Fields("RecID").Value = tblWorking.RecordCount
            .Fields("PropertyName").Value = propertyname
            .Fields("Description").Value = "NET PROFIT/(LOSS)"
            .Fields("RecordType").Value = "TN"
            .Fields("Total_1").Value = ttlImGL 'cur 1
            .Fields("Budget_1").Value = ttlImBUDG 'Prev TTl
            .Fields("Total_2").Value = ttlIGL 'expense cur 2
            .Fields("Budget_2").Value = ttlIBUDG 'budget 2
            .Fields("percent_1").Value = 0
            .Fields("percent_2").Value = 0
            ' Net percentages default to 0 and are replaced only when the net budget is nonzero. A
            ' net budget can be negative here because expenses were subtracted.
            If ttlImBUDG <> 0 Then .Fields("percent_1").Value = (ttlImGL / ttlImBUDG) * 100
            If ttlIBUDG <> 0 Then .Fields("percent_2").Value = (ttlIGL / ttlIBUDG) * 100
            ' Net variance keeps the budget-minus-actual sign. For example, a net budget of 2000
            ' against an actual of 1500 gives 500.
            .Fields("Variance_1").Value = ttlImBUDG - ttlImGL
            .Fields("Variance_2").Value = ttlIBUDG - ttlIGL
            .Update(dbUpdateRegular, False)

            .AddNew()
            .Fields("PropertyID").Value = "{guid {" & findID.ToString & "}}"
            .Fields("RecID").Value = tblWorking.RecordCount
            .Fields("PropertyName").Value = propertyname
            .Fields("RecordType").Value = "L"
            .Update(dbUpdateRegular, False)
        End With

    End Sub


End Class
