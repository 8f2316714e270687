Imports System.Data
Imports System.Linq
Imports BRIDEVIK
Imports BRIDEVIK._2008dataDataSetTableAdapters

''' <summary>
''' BRIDEVIK's TableAdapters (003_BRIDEVIK/src/_2008dataDataSetTableAdapters) on a database made from
''' Model.sql as the build makes System\Model.mdb (tools/MakeDb), with the connection string
''' that the forms give them (DataConnection).
''' </summary>
Public Class TableAdapterTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own uniquely named temp folder, so tests never share or inherit a
    ''' database; Dispose deletes it.
    ''' </summary>
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "tatest-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Connection As String

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test starts from a fresh database made
    ''' from the model script; MakeDb returning 0 is asserted as success before anything else runs.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Dir)
        Dim file = Path.Combine(Dir, "data.mdb")
        Assert.Equal(0, MakeDb.Main(New String() {ModelScript(), file}))
        ' The file path is single-quoted inside the connection string, so a temp folder with
        ' spaces stays one Data Source value.
        Connection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & file & "';Jet OLEDB:System Database=system.mdw"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The recursive delete takes the database file with the folder.
        Directory.Delete(Dir, True)
    End Sub

    ' 003_BRIDEVIK/data/System/Model.sql, which the build makes System\Model.mdb of.
    Private Shared Function ModelScript(<Runtime.CompilerServices.CallerFilePath> Optional ByVal here As String = "") As String
        ' CallerFilePath fills in this source file's own path at compile time, so the script is
        ' found relative to the tests folder whatever the working directory; callers must leave
        ' the argument out.
        Return Path.Combine(Path.GetDirectoryName(here), "..", "003_BRIDEVIK", "data", "System", "Model.sql")
    End Function

    Private Function Adapter(Of T As {Global.System.ComponentModel.Component, New})() As T
        Dim ta As New T()
        ' Connection is reached late-bound through CObj, so any generated adapter works without a
        ' shared interface; this relies on late binding being allowed in the project.
        CObj(ta).Connection.ConnectionString = Connection
        Return ta
    End Function

    ' Calls a generated overload of an adapter by its parameters' names: "X" gets the column X of
    ' current, "Original_X" the column X of original (a null Yes/No or AutoNumber column: 0).
    Private Shared Function CallByColumns(ByVal ta As Object, ByVal name As String, ByVal count As Integer, ByVal current As DataRow, Optional ByVal original As DataRow = Nothing) As Integer
        ' The overload is chosen by name and parameter count only; if several match, the first one
        ' reflection lists is used, and if none match, First throws.
        Dim m = ta.GetType().GetMethods().First(Function(x) x.Name = name AndAlso x.GetParameters().Length = count)
        Dim args = m.GetParameters().Select(
            Function(p)
                ' For Update, Original_X binds to the row as it was read and X to the changed row,
                ' so the WHERE clause matches stored values while SET writes the new ones.
                Dim row = If(p.Name.StartsWith("Original_"), original, current)
                ' Every "Original_" is stripped to get the column name, e.g.
                ' "Original_Property_Name" reads the Property_Name column.
                Dim v = row(p.Name.Replace("Original_", ""))
                If Not IsDBNull(v) Then Return v
                ' A null in a non-nullable value type becomes its default (False for Boolean, 0
                ' for numbers); nullable and reference types get Nothing.
                Return If(p.ParameterType.IsValueType AndAlso Nullable.GetUnderlyingType(p.ParameterType) Is Nothing, Activator.CreateInstance(p.ParameterType), Nothing)
            End Function).ToArray()
        ' The generated method returns the number of rows it affected.
        Return CInt(m.Invoke(ta, args))
    End Function

    <Fact>
    Public Sub ChecksRoundTripThroughFillAndUpdate()
        Dim ta = Adapter(Of ChecksTableAdapter)()
        Dim ds As New _2008dataDataSet()
        Dim id = Guid.NewGuid()
        Dim row = ds.Checks.NewChecksRow()
        row.ID = id : row.Vendor_Id = Guid.NewGuid() : row.Check_Amt = 1234.56D : row.Print_Date = #3/15/2009# : row.Reconciled = True
        ds.Checks.AddChecksRow(row)
        ' The added row is inserted, so Update reports one affected row.
        Assert.Equal(1, ta.Update(ds.Checks))

        Dim ds2 As New _2008dataDataSet()
        ' Filling a separate dataset checks the values as stored, not the in-memory row.
        Assert.Equal(1, ta.Fill(ds2.Checks))
        With ds2.Checks(0)
            Assert.Equal(id, .ID)
            Assert.Equal(row.Vendor_Id, .Vendor_Id)
            Assert.Equal(1234.56D, .Check_Amt)
            Assert.Equal(#3/15/2009#, .Print_Date)
            Assert.True(.Reconciled)
            ' Memo was never set, so it comes back null.
            Assert.True(.IsMemoNull())
            .Check_Amt = 99.5D : .Reconciled = False : .Memo = "rent"
        End With
        Assert.Equal(1, ta.Update(ds2.Checks))

        ' Filling a table that already holds the accepted row refreshes it by primary key instead
        ' of adding a second, hence the count of 1.
        ta.Fill(ds.Checks)
        Assert.Equal(1, ds.Checks.Count)
        Assert.Equal(99.5D, ds.Checks(0).Check_Amt)
        Assert.False(ds.Checks(0).Reconciled)
        Assert.Equal("rent", ds.Checks(0).Memo)
        ds.Checks(0).Delete()
        ta.Update(ds.Checks)
        ' The deleted row is gone from the database, so Fill reads no rows.
        Assert.Equal(0, ta.Fill(ds2.Checks))
    End Sub

    <Fact>
    Public Sub ChangedRowIsAConcurrencyViolation()
        Dim ta = Adapter(Of VendorTableAdapter)()
        Dim ds As New _2008dataDataSet(), ds2 As New _2008dataDataSet()
        Dim row = ds.Vendor.NewVendorRow()
        row.ID = Guid.NewGuid() : row.Vendor_Name = "Acme"
        ds.Vendor.AddVendorRow(row)
        ta.Update(ds.Vendor)
        ta.Fill(ds.Vendor)
        ta.Fill(ds2.Vendor)
        ds.Vendor(0).City = "Oslo"
        ' The first save changes the stored City; ds2 still holds the old original values, so its
        ' update matches no row and the adapter throws.
        ta.Update(ds.Vendor)
        ds2.Vendor(0).City = "Bergen"
        Assert.Throws(Of DBConcurrencyException)(Sub() ta.Update(ds2.Vendor))
    End Sub

    <Fact>
    Public Sub TenantInsertOverloadFillsTheColumnsItNames()
        Dim ta = Adapter(Of TenantTableAdapter)()
        Dim ds As New _2008dataDataSet()
        Dim row = ds.Tenant.NewTenantRow()
        row.ID = Guid.NewGuid() : row.DisplayName = "Smith" : row.Rent_Charge = 650.5D : row.PrintProperty = True
        row.LastRentZero = #7/1/2009# : row.Loan_Amount = 10D : row.Taxable = True : row.Updated_by = "Admin"
        ' The 96-parameter overload names every column; unset columns are null, so Boolean ones
        ' are sent as False.
        Assert.Equal(1, CallByColumns(ta, "Insert", 96, row))

        ta.Fill(ds.Tenant)
        Dim back = ds.Tenant(0)
        Assert.Equal(row.ID, back.ID)
        Assert.Equal("Smith", back.DisplayName)
        Assert.Equal(650.5D, back.Rent_Charge)
        Assert.True(back.PrintProperty)
        ' PrintUnit was never set and CallByColumns sent False for it.
        Assert.False(back.PrintUnit)
        Assert.Equal(#7/1/2009#, back.LastRentZero)
        Assert.Equal(10D, back.Loan_Amount)
        Assert.Equal("Admin", back.Updated_by)
        back.Rent_Charge = 700D
        Assert.Equal(1, ta.Update(ds.Tenant))
        ta.Fill(ds.Tenant)
        Assert.Equal(700D, ds.Tenant(0).Rent_Charge)
    End Sub

    <Fact>
    Public Sub PropertyUpdateOverloadMatchesOriginalValues()
        Dim ta = Adapter(Of PropertyTableAdapter)()
        Dim ds As New _2008dataDataSet()
        Dim book = ds.CheckBook.NewCheckBookRow()
        book.ID = Guid.NewGuid()
        ds.CheckBook.AddCheckBookRow(book)
        Dim row = ds._Property.NewPropertyRow()
        row.ID = Guid.NewGuid() : row.Group_Id = book.ID : row.Property_Name = "Elm Court" : row.AutoLate = True
        ds._Property.AddPropertyRow(row)
        ta.Update(ds._Property)
        ta.Fill(ds._Property)
        Dim original = ds._Property(0)
        ' A Yes/No column left unset holds No, as in Jet.
        Assert.False(original.AutoBill)

        Dim changed = ds._Property.NewPropertyRow()
        ' Copying through ItemArray into a new detached row leaves original holding the values as
        ' read.
        changed.ItemArray = original.ItemArray
        changed.Property_Name = "Oak Court"
        changed.DefaultLateFee = 25D
        Assert.Equal(1, CallByColumns(ta, "Update", 132, changed, original))
        ' The same original values no longer match the stored row.
        Assert.Equal(0, CallByColumns(ta, "Update", 132, changed, original))

        ta.Fill(ds._Property)
        Assert.Equal("Oak Court", ds._Property(0).Property_Name)
        Assert.Equal(25D, ds._Property(0).DefaultLateFee)
        Assert.True(ds._Property(0).AutoLate)
    End Sub

    <Fact>
    Public Sub FillUniqueByLoadsOneRowForEachTenantAndUnit()
        Dim ta = Adapter(Of TChargeTableAdapter)()
        Dim ds As New _2008dataDataSet()
        Dim g = Guid.NewGuid()
        For Each name In New String() {"Smith", "Smith", "Jones"}
            Dim r = ds.TCharge.NewTChargeRow()
            r.ID = Guid.NewGuid() : r.Group_Id = g : r.Tenant_Name = name : r.Unit_nbr = "1"
            ds.TCharge.AddTChargeRow(r)
        Next
        Assert.Equal(3, ta.Update(ds.TCharge))

        Dim report As New _2008dataDataSet()
        ' With constraints off, the table accepts whatever rows and columns FillUniqueBy's query
        ' returns without checking keys or nulls.
        report.EnforceConstraints = False
        ta.FillUniqueBy(report.TCharge)
        ' Sorting by Tenant_Name: the two Smith rows for unit "1" collapse to one, giving Jones
        ' then Smith.
        Assert.Equal(New String() {"Jones", "Smith"}, report.TCharge.Select("", "Tenant_Name").Select(Function(r) r("Tenant_Name").ToString()).ToArray())
    End Sub

End Class
