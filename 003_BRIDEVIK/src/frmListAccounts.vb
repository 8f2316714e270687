''' <summary>
''' Lists the general-ledger accounts of the checkbook and property selected on frmMain in a grid,
''' with one row per account, indented by level and showing the year-to-date total and current
''' balance. On load the form copies frmMain's current property ID, points the three table adapters
''' at DataConnection, filters the checkbook, property and account binding sources to that
''' selection, fills the tables and calls FillTree. FillTree rebuilds the grid from
''' GLAcctsBindingSource, and Showcash switches it from one property's accounts to the group's
''' default cash accounts.
''' </summary>
Public Class frmListAccounts

    ''' <summary>
    ''' Property ID copied from frmMain on load; FillTree filters accounts by it unless cash
    ''' accounts are shown.
    ''' </summary>
    Dim defaultProp As Guid

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)

    End Sub
    ''' <summary>
    ''' Set while FillTree runs, so a nested call returns at once instead of clearing the grid
    ''' mid-fill.
    ''' </summary>
    Private initing As Boolean = False

    ''' <summary>
    ''' Read only by FillTree, and Load calls FillTree, so set this before the form loads for it to
    ''' take effect.
    ''' </summary>
    Public WriteOnly Property Showcash() As Boolean

        Set(ByVal value As Boolean)

            bShowCash = value

        End Set

    End Property

    Private bShowCash As Boolean

    Public Sub FillTree()
        Dim dvRow As DataRowView
        Dim Glrow As Integer
        Dim gbGuid As Guid
        Dim strTempAcct As String
        If initing Then
            Exit Sub
        Else
            Me.Cursor = Cursors.WaitCursor

            initing = True
            ' Finally restores the cursor and clears the guard even if filling throws, so later
            ' calls are not blocked.
            Try

            Me.GLAcctsBindingSource.Sort = "Account ASC"

            Dim strpre As String
            Dim strcol2 As String
            Dim stract As String
            Dim strcol1 As String
            Dim strcol3 As String
            Dim strcurbal As String
            Dim strPropName As String

            Dim prev As Integer
            ' Rows are written by index counting from zero, so the grid must start empty.
            Me.DataGridView1.Rows.Clear()
            prev = 0
            gbGuid = frmMain.CheckBookBindingSource.Current("ID")
            If bShowCash Then
                Me.GLAcctsBindingSource.Filter = "GROUP_id = '" & gbGuid.ToString & "' and defaultcash = true"
            Else
                Me.GLAcctsBindingSource.Filter = "GROUP_id = '" & gbGuid.ToString & "' and Property_ID ='" & defaultProp.ToString & "'"
            End If
            strTempAcct = ""
            strcol2 = ""
            strcol3 = ""
            strcurbal = ""
            Glrow = 0
            For Each dvRow In GLAcctsBindingSource
                ' Rows with an empty property ID get no grid row, which is why Glrow counts apart
                ' from the loop.
                If CType(dvRow("Property_ID"), Guid) <> Guid.Empty Then
                    prev = CType(dvRow("Level"), Integer)
                    ' Five spaces per level, so a level 2 account gets 10 spaces before its
                    ' number.
                    strpre = Space(Max(prev, 0) * 5)
                    strTempAcct = modglfunctions.ReturnDefault(dvRow("Account").ToString, Me.CheckBookBindingSource, Me.GLAcctsBindingSource)
                    ' The marker becomes "*" when ReturnDefault gives any text or the row is a
                    ' default cash account, and stays empty otherwise.
                    If strTempAcct > "" Or CBool(dvRow("DefaultCash")) Then strTempAcct = "*"
                    stract = strpre & dvRow("Account").ToString & " " & dvRow("Description").ToString & strTempAcct
                    ' Level-0 rows show blank amounts; deeper rows show amounts, which are blank
                    ' where the column is null.
                    If prev > 0 Then
                        If IsDBNull(dvRow("Mtd_total")) Then strcol2 = "" Else strcol2 = CType(dvRow("Mtd_total"), Decimal).ToString("C2")
                        If Not IsDBNull(dvRow("ytd_total")) Then strcol3 = CType(dvRow("ytd_total"), Decimal).ToString("C2") Else strcol3 = ""
                        ' Balance is the fiscal start balance plus the year-to-date total, so a
                        ' start of 1000 and a ytd of 250 shows 1250 in the current culture's
                        ' currency format.
                        If Not IsDBNull(dvRow("ytd_total")) Then strcurbal = CType((dvRow("Fiscal_Start_Balance") + dvRow("ytd_total")), Decimal).ToString("C2") Else strcurbal = ""
                        strcol1 = stract
                    Else
                        strcol2 = ""
                        strcol3 = ""
                        strcurbal = ""
                        strcol1 = stract
                    End If
                    strPropName = FindPropertyname(dvRow("Property_ID").ToString)
                    Me.DataGridView1.Rows.Add()
                    ' Columns in order: property name, indented account text, year-to-date total,
                    ' current balance.
                    Me.DataGridView1.Rows(Glrow).Cells(0).Value = strPropName
                    Me.DataGridView1.Rows(Glrow).Cells(1).Value = stract
                    Me.DataGridView1.Rows(Glrow).Cells(2).Value = strcol3
                    Me.DataGridView1.Rows(Glrow).Cells(3).Value = strcurbal
                    Glrow = Glrow + 1
                End If
                Me.GLAcctsBindingSource.MoveNext()
            Next
            prev = prev + 1
            ' Leaves the account binding source filtered to one level below the last listed row's
            ' level.
            Me.GLAcctsBindingSource.Filter = "GROUP_id = '" & Me.CheckBookBindingSource.Current("ID").ToString & "' and Property_ID ='" & defaultProp.ToString & "' and Level = '" & prev & "'"
            Finally
                Me.Cursor = Cursors.Default
                initing = False
            End Try
        End If
    End Sub


    Private Sub CheckBookBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)

        ' Commits the pending edit so Update writes it.
        Me.CheckBookBindingSource.EndEdit()

        Me.CheckBookTableAdapter.Update(Me._2008dataDataSet.CheckBook)

    End Sub

    Private Sub frmListAccounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        ' With no current property there is nothing to list, so the grid stays empty.
        If frmMain.PropertyBindingSource.Current Is Nothing Then
            Exit Sub
        End If

        Me.defaultProp = frmMain.PropertyBindingSource.Current("ID")

        ' Constraint checks are off while the three tables are filled one after another.
        Me._2008dataDataSet.EnforceConstraints = False
        Me.PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Me.CheckBookTableAdapter.Connection.ConnectionString = DataConnection
        Me.GLAcctsTableAdapter.Connection.ConnectionString = DataConnection

        ' Both filters read frmMain's current checkbook row, which is not checked for Nothing the
        ' way the property row is.
        Me.CheckBookBindingSource.Filter = "ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "'"
        Me.PropertyBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and ID ='" & frmMain.PropertyBindingSource.Current("ID").ToString & "'"

        Me.GLAcctsBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and Property_ID ='" & frmMain.PropertyBindingSource.Current("ID").ToString & "'"
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        Me.GLAcctsTableAdapter.Fill(Me._2008dataDataSet.GLAccts)
        Me.CheckBookTableAdapter.Fill(Me._2008dataDataSet.CheckBook)
        FillTree()
        ' Mono gives a Fill column the grid's whole width, which pushes the balances out of
        ' sight (and its grid doesn't scroll them back): the property column takes its names' width.
        ColProp.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
    End Sub
End Class
