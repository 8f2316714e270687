' Builds the rows of an operating statement for two date ranges side by side, with one block per
' owner of the chosen property or of the consolidated set. The caller supplies open DAO
' recordsets: the chart of accounts in tblGL, the income and expense account ranges in tblck, the
' property rows in tblProperties, and two output tables (tbloutprop for report headers and
' tblWorking for statement lines). For each owner the method writes one header row, then walks the
' chart in order, summing balances from GetBalance and income from GetIncomeTotal. It then appends
' lines for other accounts and, optionally, cash balances. Form controls decide consolidation,
' which accounts are printed, and whether ratios are per square foot or percent of income.
Imports CrystalDecisions.CrystalReports.Engine

Imports System.Data.SqlClient

Partial Public Class frmReports
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Column 1 of every output row uses startdate1 to enddate1 and column 2 uses startdate2 to
  ''' enddate2. bsqf is tested before bpercentages, so when both are set and the square footage is
  ''' nonzero, ratios are per square foot. When not consolidating, tblProperties must already be
  ''' positioned on the property to report.
  ''' </summary>
  Public Sub OperatingContentWithOwner(ByVal tblWorking As DAO.Recordset, ByRef tblck As DAO.Recordset, ByRef tblGL As DAO.Recordset, _
                                       ByRef srcdb As DAO.Database, ByRef tbloutprop As DAO.Recordset, ByRef tblProperties As DAO.Recordset, _
                                       ByVal startdate1 As Date, ByVal startdate2 As Date, ByVal enddate1 As Date, ByVal enddate2 As Date, _
                                       ByVal caption1 As String, ByVal caption2 As String, ByVal caption3 As String, ByVal caption4 As String, _
                                       ByVal bsqf As Boolean, ByVal bpercentages As Boolean, ByVal ownersql As String)
    Dim accountnumber As Long
    Dim total1, total2 As Decimal
    total1 = 0
    total2 = 0
    Dim balancearray(,) As Decimal
    Dim balancecalced As Boolean
    Dim l As Long
    Dim groupID As Guid
    ' ExpLessCapExp and IncLessCapExp hold the period 1 and period 2 expense sums gathered before
    ' the first expense total row, and accumcapex1 and accumcapex2 hold expenses seen after it;
    ' operating and net rows are derived from these.
    Dim incometotal1, incometotal2, ExpLessCapExp, IncLessCapExp As Decimal
    Dim accumcapex1, accumcapex2 As Decimal
    Dim propertyID As Guid
    Dim percent1, percent2 As Decimal
    percent1 = 0
    percent2 = 0
    l = 0
    ReDim balancearray(2, 1)
    Dim prop As String
    Dim rectype As String
    Dim prmconsolidate As Guid
    prop = ""
    balancecalced = False
    ExpLessCapExp = 0
    IncLessCapExp = 0
    accumcapex1 = 0
    accumcapex2 = 0

    ' The group selected in the property picker scopes every balance, income and default-account
    ' lookup below.
    groupID = UsrPropSelect1.Group
    If ckConsolidate.Checked Then
      prmconsolidate = System.Guid.Empty
    Else
      ' Property IDs are stored as text of the form "{guid {...}}", so the 36 characters after the
      ' 7-character prefix are the GUID itself; when consolidating, Guid.Empty is used instead.
      prmconsolidate = New Guid(tblProperties.Fields("ID").Value.ToString.Substring(7, 36))
    End If
    l = 0
    ' l is the divisor for per-square-foot figures: when consolidating it is the sum of Rent_Sq_Ft
    ' over every property row, skipping nulls, which walks tblProperties to EOF; for a single
    ' property it is that row's value, or 1 when null so the ratio equals the plain total.
    If ckConsolidate.Checked Then
      Do While Not tblProperties.EOF
        If Not IsDBNull(tblProperties.Fields("Rent_Sq_Ft").Value) Then l = l + tblProperties.Fields("Rent_Sq_Ft").Value
        tblProperties.MoveNext()
      Loop
    Else
      If Not IsDBNull(tblProperties.Fields("Rent_Sq_Ft").Value) Then
        l = tblProperties.Fields("Rent_Sq_Ft").Value
      Else
        l = 1
      End If
    End If

    If Not ckConsolidate.Checked Then
      prop = tblProperties.Fields("Property_Name").Value
    Else
      prop = "Consolidated Properties"
      ' When consolidating, a single header row for the whole set is written before the per-owner
      ' rows.
      With tbloutprop
        .AddNew()
        .Fields("PropertyID").Value = "{guid{" + prmconsolidate.ToString + "}}"
        .Fields("Property_Name").Value = "Consolidated Properties"
        .Fields("Col1").Value = caption1
        .Fields("Col2").Value = caption2
        .Fields("Col3").Value = caption3
        .Fields("Col4").Value = caption4
        .Update()
      End With
    End If


    ' Owners are found through OWNER_PROPERTY using prmconsolidate, which is Guid.Empty when
    ' consolidating.
    Dim ow As String = "SELECT * FROM OWNER INNER JOIN OWNER_PROPERTY ON OWNER.ID = OWNER_PROPERTY.owner_Id WHERE OWNER_PROPERTY.PROPERTY_ID = '" & prmconsolidate.ToString & "'"

    Dim owner As DAO.Recordset
    owner = srcdb.OpenRecordset(ow)
    ' With no owners a message is shown, and because the recordset is already at EOF the owner
    ' loop writes nothing.
    If owner.RecordCount > 0 Then
      owner.MoveFirst()
    Else
      MsgBox("No owners are defined for " + prop.ToString, , "Operating Statement")
    End If
    Do While Not owner.EOF

      ' Every accumulator is reset per owner so each owner's block is computed from scratch, and
      ' balancearray restarts with a single level column.
      ReDim balancearray(2, 0)
      Dim maxlevel As Integer
      maxlevel = 0

      Dim subtotal1 As Decimal
      Dim subtotal2 As Decimal
      ExpLessCapExp = 0
      IncLessCapExp = 0
      accumcapex1 = 0
      accumcapex2 = 0
      subtotal1 = 0
      subtotal2 = 0
      balancecalced = False

      ' When consolidating over selected properties, income is the sum of one GetIncomeTotal call
      ' per selected GUID; otherwise one call with prmconsolidate gives it.
      If UsrPropSelect1.ComboBox1.Text = "Selected Properties" And ckConsolidate.Checked Then
        incometotal1 = 0
        incometotal2 = 0
        For Each s As String In UsrPropSelect1.Props
          incometotal1 += GetIncomeTotal(startdate1, enddate1, groupID, New Guid(s))
          incometotal2 += GetIncomeTotal(startdate2, enddate2, groupID, New Guid(s))
        Next
      Else
        incometotal1 = GetIncomeTotal(startdate1, enddate1, groupID, prmconsolidate)
        incometotal2 = GetIncomeTotal(startdate2, enddate2, groupID, prmconsolidate)
      End If

      ' The owner ID uses the same "{guid {...}}" text layout and keys this owner's header row in
      ' tbloutprop.
      propertyID = New Guid(owner.Fields("Owner_ID").Value.ToString.Substring(7, 36))

      With tbloutprop
        .AddNew()
        .Fields("PropertyID").Value = "{guid {" + propertyID.ToString + "}}"
        .Fields("Property_Name").Value = tblProperties.Fields("Property_Name").Value
        .Fields("Address_1").Value = tblProperties.Fields("Address_1").Value
        .Fields("Address_2").Value = tblProperties.Fields("Address_2").Value
        .Fields("City").Value = tblProperties.Fields("City").Value
        .Fields("State").Value = tblProperties.Fields("State").Value
        .Fields("Zip_Code").Value = tblProperties.Fields("Zip_Code").Value
        .Fields("Bldg_Sq_Ft").Value = tblProperties.Fields("Bldg_Sq_Ft").Value
        If Not IsDBNull(tblProperties.Fields("Report_Heading").Value) Then
          .Fields("Heading").Value = tblProperties.Fields("Report_Heading").Value
        End If
        If Not IsDBNull(tblProperties.Fields("Report_Footing").Value) Then
          .Fields("Footing").Value = tblProperties.Fields("Report_Footing").Value
        End If
        ' Owner fields are copied only when non-null, leaving the output column unset otherwise.
        If Not IsDBNull(owner.Fields("Name").Value) Then .Fields("Owner_Name").Value = owner.Fields("Name").Value
        If Not IsDBNull(owner.Fields("Address_1").Value) Then .Fields("Owner_Address1").Value = owner.Fields("Address_1").Value
        If Not IsDBNull(owner.Fields("Address_2").Value) Then .Fields("Owner_Address2").Value = owner.Fields("Address_2").Value
        If Not IsDBNull(owner.Fields("City").Value) Then .Fields("Owner_City").Value = owner.Fields("City").Value
        If Not IsDBNull(owner.Fields("State").Value) Then .Fields("Owner_State").Value = owner.Fields("State").Value
        If Not IsDBNull(owner.Fields("Zip_Code").Value) Then .Fields("Owner_Zip").Value = owner.Fields("Zip_Code").Value

        .Fields("Col1").Value = caption1
        .Fields("Col2").Value = caption2
        .Fields("Col3").Value = caption3
        .Fields("Col4").Value = caption4
        .Update()
      End With


      ' The chart is rewound for each owner, so every owner's block walks all accounts in the same
      ' order.
      tblGL.MoveFirst()
      Do While Not tblGL.EOF 'balances come from Transactions, not journal entries!
        accountnumber = tblGL.Fields("Account").Value
        ' balancearray is indexed by level, and ReDim Preserve widens its last dimension as deeper
        ' levels appear; maxlevel never decreases within an owner, so amounts always go into the
        ' highest level reached so far.
        If maxlevel < tblGL.Fields("Level").Value Then
          maxlevel = tblGL.Fields("Level").Value
          ReDim Preserve balancearray(2, maxlevel)
        End If


        ' Only accounts inside the income or expense range produce rows. The income bound is
        ' tested first, so an account at or below Income_High is "I"; for example with income 4000
        ' to 4999 and expense 5000 to 6999, account 5200 becomes "E".
        If accountnumber >= tblck.Fields("Income_Low").Value And accountnumber <= tblck.Fields("Income_High").Value _
              Or accountnumber >= tblck.Fields("Expense_Low").Value And accountnumber <= tblck.Fields("Expense_High").Value Then
          rectype = ""
          If accountnumber <= tblck.Fields("Income_High").Value Then
            rectype = "I"
          ElseIf accountnumber <= tblck.Fields("Expense_High").Value Then
            rectype = "E"
          End If

          ' Flags then refine the type: a header becomes "H" and opens a new level; subtotal and
          ' total append "S" or "T" to the letter, giving IS, ES, IT or ET; net and operating rows
          ' replace it with "TN" or "TO".
          If tblGL.Fields("Header").Value Then
            rectype = "H"
            maxlevel = maxlevel + 1
            ReDim Preserve balancearray(2, maxlevel)
          Else
            If tblGL.Fields("Subtotal").Value Then
              rectype = rectype + "S"
            Else
              If tblGL.Fields("Total").Value Then
                rectype = rectype + "T"
              Else
                If tblGL.Fields("Net").Value Then
                  rectype = "TN"
                Else
                  If tblGL.Fields("Operating").Value Then
                    rectype = "TO"
                  End If
                End If
              End If
            End If

          End If

          total1 = 0
          total2 = 0
          percent1 = 0
          percent2 = 0

          ' With selected properties consolidated, each period's balance is the sum of one
          ' GetBalance call per selected GUID.
          If ckConsolidate.Checked And UsrPropSelect1.ComboBox1.Text = "Selected Properties" Then
            For Each s As String In UsrPropSelect1.Props
              total1 += GetBalance(startdate1, enddate1, True, accountnumber, groupID, New Guid(s), False)
              total2 += GetBalance(startdate2, enddate2, True, accountnumber, groupID, New Guid(s), False)
            Next
          Else
            total1 = GetBalance(startdate1, enddate1, True, accountnumber, groupID, prmconsolidate, False)
            total2 = GetBalance(startdate2, enddate2, True, accountnumber, groupID, prmconsolidate, False)
          End If
          If accountnumber >= tblck.Fields("Expense_Low").Value And accountnumber <= tblck.Fields("Expense_High").Value Then
          End If

          If l <> 0 And bsqf Then
            percent1 = total1 / l
            percent2 = total2 / l
          ElseIf bpercentages Then
            If rectype.Contains("I") Then
              If incometotal1 = 0 Then
                percent1 = 0
              Else
                percent1 = (total1 / incometotal1) * 100
              End If

              If incometotal2 = 0 Then
                percent2 = 0
              Else
                percent2 = (total2 / incometotal2) * 100
              End If
            ElseIf rectype.Contains("E") Then
              If incometotal1 = 0 Then
                percent1 = 0
              Else
                percent1 = (total1 / incometotal1) * 100
              End If

              If incometotal2 = 0 Then
                percent2 = 0
              Else
                percent2 = (total2 / incometotal2) * 100
              End If
            End If
          End If
          ' Every in-range row's amount, including headers and totals, is added both to the
          ' current level's running sum and to the subtotal that the next subtotal or total row
          ' prints and then resets.
          balancearray(1, maxlevel) = balancearray(1, maxlevel) + total1
          subtotal1 = subtotal1 + total1

          balancearray(2, maxlevel) = balancearray(2, maxlevel) + total2
          subtotal2 = subtotal2 + total2

          ' Only plain expense detail rows ("E") feed the operating and capital split: before the
          ' first ET row is written they count as operating expenses, and after it as capital
          ' expenditures.
          If rectype = "E" Then
            If Not balancecalced Then
              ExpLessCapExp = ExpLessCapExp + total1
              IncLessCapExp = IncLessCapExp + total2
            Else
              accumcapex1 = accumcapex1 + total1
              accumcapex2 = accumcapex2 + total2
            End If
          End If

          ' Structural rows are always written; detail rows only when cmbOpt2 asks for all
          ' accounts, or for accounts with activity and either period is nonzero.
          If rectype = "H" Or rectype = "IS" Or rectype = "ES" Or rectype = "ET" Or rectype = "IT" Or rectype = "TN" Or rectype = "TO" _
                Or ((total1 <> 0 Or total2 <> 0) And cmbOpt2.Text = "Only Accounts with Activity") _
                Or cmbOpt2.Text = "All Accounts" Then
            With tblWorking
              .AddNew()
              ' RecID takes the recordset's RecordCount at insert time, numbering rows in the
              ' order they are written.
              .Fields("RecID").Value = tblWorking.RecordCount
              .Fields("PropertyName").Value = prop
              .Fields("RecordType").Value = rectype
              ' Detail rows carry their own totals and ratios; the account number is left out when
              ' cmbOpt1 contains "No Account".
              If Not tblGL.Fields("Header").Value And Not tblGL.Fields("Subtotal").Value And Not tblGL.Fields("Total").Value _
                    And Not tblGL.Fields("Operating").Value And Not tblGL.Fields("NET").Value Then
                If Not cmbOpt1.Text.Contains("No Account") Then
                  .Fields("Account").Value = tblGL.Fields("Account").Value
                End If
                .Fields("Total_1").Value = total1
                .Fields("Total_2").Value = total2
                .Fields("percent_1").Value = percent1
                .Fields("percent_2").Value = percent2
              ElseIf tblGL.Fields("Subtotal").Value Then
                .Fields("Total_1").Value = subtotal1
                .Fields("Total_2").Value = subtotal2
                If subtotal1 <> 0 And incometotal1 <> 0 Then
                  .Fields("percent_1").Value = (subtotal1 / incometotal1) * 100
                Else
                  .Fields("percent_1").Value = 0
                End If
                If subtotal2 <> 0 And incometotal2 <> 0 Then
                  .Fields("percent_2").Value = (subtotal2 / incometotal2) * 100
                Else
                  .Fields("percent_2").Value = 0
                End If
                subtotal1 = 0
                subtotal2 = 0
              ElseIf tblGL.Fields("Total").Value Then
                Dim ctotal1, ctotal2 As Decimal
                ' The first ET row prints the operating expenses and sets balancecalced, switching
                ' later expense rows to the capital accumulators that any later ET row prints;
                ' other totals print the current level's running sum.
                If rectype = "ET" Then
                  If Not balancecalced Then
                    ctotal1 = ExpLessCapExp
                    ctotal2 = IncLessCapExp
                    balancecalced = True
                  Else
                    ctotal1 = accumcapex1
                    ctotal2 = accumcapex2
                  End If
                Else
                  ctotal1 = balancearray(1, maxlevel)
                  ctotal2 = balancearray(2, maxlevel)
                End If

                .Fields("Total_1").Value = ctotal1
                .Fields("Total_2").Value = ctotal2
                If l <> 0 And bsqf Then
                  .Fields("percent_1").Value = ctotal1 / l
                  .Fields("percent_2").Value = ctotal2 / l
                ElseIf bpercentages Then
                  Dim pct1, pct2 As Double
                  ' Total rows give 0 percent when income is zero or negative, while detail rows
                  ' test only for zero.
                  If incometotal1 > 0 Then
                    pct1 = (ctotal1 / incometotal1) * 100
                  Else
                    pct1 = 0
                  End If
                  If incometotal2 > 0 Then
                    pct2 = (ctotal2 / incometotal2) * 100
                  Else
                    pct2 = 0
                  End If
                  .Fields("percent_1").Value = pct1
                  .Fields("percent_2").Value = pct2
                End If
                subtotal1 = 0
                subtotal2 = 0
              ElseIf tblGL.Fields("Operating").Value Then
                ' Operating result is income minus operating expenses: with incometotal1 = 10000
                ' and ExpLessCapExp = 6000 it is 4000, or 40 percent.
                .Fields("Total_1").Value = incometotal1 - ExpLessCapExp
                .Fields("Total_2").Value = incometotal2 - IncLessCapExp

                If l <> 0 And bsqf Then
                  .Fields("percent_1").Value = (incometotal1 - ExpLessCapExp) / l
                  .Fields("percent_2").Value = (incometotal2 - IncLessCapExp) / l
                ElseIf bpercentages Then
                  Dim pct1, pct2 As Double
                  If incometotal1 > 0 Then
                    pct1 = (((incometotal1 - ExpLessCapExp) / incometotal1)) * 100
                  Else
                    pct1 = 0
                  End If

                  If incometotal2 > 0 Then
                    pct2 = (((incometotal2 - IncLessCapExp) / incometotal2)) * 100
                  Else
                    pct2 = 0
                  End If

                  .Fields("percent_1").Value = pct1
                  .Fields("percent_2").Value = pct2
                End If
              ElseIf tblGL.Fields("Net").Value Then
                ' Net also subtracts capital expenditures: adding accumcapex1 = 1500 to the
                ' operating example gives 2500, or 25 percent.
                .Fields("Total_1").Value = incometotal1 - ExpLessCapExp - accumcapex1
                .Fields("Total_2").Value = incometotal2 - IncLessCapExp - accumcapex2
                If l <> 0 And bsqf Then
                  .Fields("percent_1").Value = (incometotal1 - ExpLessCapExp - accumcapex1) / l
                  .Fields("percent_2").Value = (incometotal2 - IncLessCapExp - accumcapex2) / l
                ElseIf bpercentages Then
                  If incometotal1 = 0 Then
                    .Fields("percent_1").Value = 0
                  Else
                    .Fields("percent_1").Value = (((incometotal1 - ExpLessCapExp - accumcapex1) / incometotal1)) * 100
                  End If
                  If incometotal2 = 0 Then
                    .Fields("percent_2").Value = 0
                  Else
                    .Fields("percent_2").Value = (((incometotal2 - IncLessCapExp - accumcapex2) / incometotal2)) * 100
                  End If
                End If
              End If

              .Fields("Description").Value = tblGL.Fields("Description").Value
              .Fields("Level").Value = tblGL.Fields("Level").Value
              .Update()

              ' Each subtotal, total, net and operating row is followed by an extra "L" row that
              ' carries only RecID and property name.
              If rectype = "ET" Or rectype = "IT" Or rectype = "ES" Or rectype = "IS" Or rectype = "TN" Or rectype = "TO" Then
                With tblWorking
                  .AddNew()
                  .Fields("RecID").Value = tblWorking.RecordCount
                  .Fields("PropertyName").Value = prop
                  .Fields("RecordType").Value = "L"
                  .Update()
                End With
              End If
            End With
          End If
        End If
        tblGL.MoveNext()
      Loop

      Dim rstheader As DAO.Recordset
      ' Other accounts in this group flagged for statements are appended after the chart.
      rstheader = srcdb.OpenRecordset("Select * from OTheraccts where group_Id ='" + groupID.ToString + "' and Statements")
      If rstheader.RecordCount > 0 Then

        While Not rstheader.EOF
          With tblWorking
            .AddNew()

            ' Period 1 calls GetBalance with False as its third argument while period 2 passes
            ' True, so the two columns are computed differently.
            accountnumber = rstheader.Fields("Account").Value

            If ckConsolidate.Checked And UsrPropSelect1.ComboBox1.Text = "Selected Properties" Then
              total1 = 0
              total2 = 0
              For Each s As String In UsrPropSelect1.Props
                total1 += GetBalance(startdate1, enddate1, False, accountnumber, groupID, New Guid(s), False)
                total2 += GetBalance(startdate2, enddate2, True, accountnumber, groupID, New Guid(s), False)

              Next
            Else
              total1 = GetBalance(startdate1, enddate1, False, accountnumber, groupID, prmconsolidate, False)
              total2 = GetBalance(startdate2, enddate2, True, accountnumber, groupID, prmconsolidate, False)
            End If
            ' Each other account writes an "L" row with its description and totals, followed by an
            ' "L" row carrying no amounts.
            .Fields("Description").Value = rstheader.Fields("Description").Value.ToString.Trim
            .Fields("Total_1").Value = total1
            .Fields("Total_2").Value = total2

            .Fields("RecID").Value = tblWorking.RecordCount
            .Fields("PropertyName").Value = prop

            .Fields("RecordType").Value = "L"
            .Update()
            .AddNew()

            .Fields("RecID").Value = tblWorking.RecordCount
            .Fields("PropertyName").Value = prop

            .Fields("RecordType").Value = "L"
            .Update()
          End With
          rstheader.MoveNext()
        End While

      End If
      rstheader.Close()

      ' When CheckBox1 is set, two "CC" rows report the group's default cash account: the current
      ' balance covers period 2, and the starting balance covers startdate2 through the day before
      ' startdate1.
      If CheckBox1.Checked Then
        accountnumber = GetDefaultAccount(groupID, AcctType.Cash)

        If ckConsolidate.Checked And UsrPropSelect1.ComboBox1.Text = "Selected Properties" Then
          total1 = 0
          total2 = 0
          For Each s As String In UsrPropSelect1.Props
            total1 += GetBalance(startdate2, DateAdd(DateInterval.Day, -1, startdate1), True, accountnumber, groupID, New Guid(s), False)
            total2 += GetBalance(startdate2, enddate2, True, accountnumber, groupID, New Guid(s), False)
          Next
        Else
          total1 = GetBalance(startdate2, DateAdd(DateInterval.Day, -1, startdate1), True, accountnumber, groupID, prmconsolidate, False)
          total2 = GetBalance(startdate2, enddate2, True, accountnumber, groupID, prmconsolidate, False)
        End If

        With tblWorking
          .AddNew()
          .Fields("RecID").Value = tblWorking.RecordCount
          .Fields("PropertyName").Value = prop
          .Fields("Description").Value = "Current Cash Balance: "
          ' The current balance goes into Total_1 and is written first, ahead of the starting
          ' balance.
          .Fields("Total_1").Value = total2
          .Fields("RecordType").Value = "CC"
          .Update()
          .AddNew()
          .Fields("RecID").Value = tblWorking.RecordCount
          .Fields("PropertyName").Value = prop
          ' The month named in the starting-balance label comes from enddate2.
          .Fields("Description").Value = "Starting Cash Balance for " + GetMonthName(enddate2) + ": "
          .Fields("Total_1").Value = total1
          .Fields("RecordType").Value = "CC"
          .Update()
        End With
      End If


      ' Moving to the next owner repeats the whole block, including the header row, chart walk and
      ' cash rows.
      owner.MoveNext()
    Loop
    owner.Close()
  End Sub


End Class
