Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GLAcctsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGLAcctsRow(ByVal parentCheckBookRowByFK_CheckBook_GLAccts As CheckBookRow, ByVal Property_ID As System.Guid, ByVal ParentAccount As String, ByVal Account As String, ByVal Description As String, ByVal Level As Integer, ByVal MTD_Total As Decimal, ByVal YTD_Total As Decimal, ByVal Fiscal_Start_Balance As Decimal, ByVal last_Budget_Update As Date, ByVal Budg_Jan As Decimal, ByVal Budg_Feb As Decimal, ByVal Budg_Mar As Decimal, ByVal Budg_Apr As Decimal, ByVal Budg_May As Decimal, ByVal Budg_Jun As Decimal, ByVal Budg_Jul As Decimal, ByVal Budg_Aug As Decimal, ByVal Budg_Sep As Decimal, ByVal Budg_Oct As Decimal, ByVal Budg_Nov As Decimal, ByVal Budg_Dec As Decimal, ByVal Proj_Budg_Jan As Decimal, ByVal Proj_Budg_Feb As Decimal, ByVal Proj_Budg_Mar As Decimal, ByVal Proj_Budg_Apr As Decimal, ByVal Proj_Budg_May As Decimal, ByVal Proj_Budg_Jun As Decimal, ByVal Proj_Budg_Jul As Decimal, ByVal Proj_Budg_Aug As Decimal, ByVal Proj_Budg_Sep As Decimal, ByVal Proj_Budg_Oct As Decimal, ByVal Proj_Budg_Nov As Decimal, ByVal Proj_Budg_Dec As Decimal, ByVal Hist_Jan As Decimal, ByVal Hist_Feb As Decimal, ByVal Hist_Mar As Decimal, ByVal Hist_Apr As Decimal, ByVal Hist_May As Decimal, ByVal Hist_Jun As Decimal, ByVal Hist_Jul As Decimal, ByVal Hist_Aug As Decimal, ByVal Hist_Sep As Decimal, ByVal Hist_Oct As Decimal, ByVal Hist_Nov As Decimal, ByVal Hist_Dec As Decimal, ByVal Last_Update_Genl As Date, ByVal Prev_YTD As Decimal, ByVal Prev_Budg_Date As Date, ByVal Prev_Budg_Jan As Decimal, ByVal Prev_Budg_Feb As Decimal, ByVal Prev_Budg_Mar As Decimal, ByVal Prev_Budg_Apr As Decimal, ByVal Prev_Budg_May As Decimal, ByVal Prev_Budg_Jun As Decimal, ByVal Prev_Budg_Jul As Decimal, ByVal Prev_Budg_Aug As Decimal, ByVal Prev_Budg_Sep As Decimal, ByVal Prev_Budg_Oct As Decimal, ByVal Prev_Budg_Nov As Decimal, ByVal Prev_Budg_Dec As Decimal, ByVal Prev_Hist_Update As Date, ByVal Prev_Hist_Jan As Decimal, ByVal Prev_Hist_Feb As Decimal, ByVal Prev_Hist_Mar As Decimal, ByVal Prev_Hist_Apr As Decimal, ByVal Prev_Hist_May As Decimal, ByVal Prev_Hist_Jun As Decimal, ByVal Prev_Hist_Jul As Decimal, ByVal Prev_Hist_Aug As Decimal, ByVal Prev_Hist_Sep As Decimal, ByVal Prev_Hist_Oct As Decimal, ByVal Prev_Hist_Nov As Decimal, ByVal Prev_Hist_Dec As Decimal, ByVal Header As Boolean, ByVal Subtotal As Boolean, ByVal Total As Boolean, ByVal Operating As Boolean, ByVal Net As Boolean, ByVal Potential As Boolean, ByVal DefaultCash As Boolean, ByVal Date_Update As Date, ByVal Updated_by As String, ByVal Prev_Start_Bal As Decimal) As GLAcctsRow
            Dim rowGLAcctsRow As GLAcctsRow = CType(Me.NewRow,GLAcctsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Property_ID, ParentAccount, Account, Description, Level, MTD_Total, YTD_Total, Fiscal_Start_Balance, last_Budget_Update, Budg_Jan, Budg_Feb, Budg_Mar, Budg_Apr, Budg_May, Budg_Jun, Budg_Jul, Budg_Aug, Budg_Sep, Budg_Oct, Budg_Nov, Budg_Dec, Proj_Budg_Jan, Proj_Budg_Feb, Proj_Budg_Mar, Proj_Budg_Apr, Proj_Budg_May, Proj_Budg_Jun, Proj_Budg_Jul, Proj_Budg_Aug, Proj_Budg_Sep, Proj_Budg_Oct, Proj_Budg_Nov, Proj_Budg_Dec, Hist_Jan, Hist_Feb, Hist_Mar, Hist_Apr, Hist_May, Hist_Jun, Hist_Jul, Hist_Aug, Hist_Sep, Hist_Oct, Hist_Nov, Hist_Dec, Last_Update_Genl, Prev_YTD, Prev_Budg_Date, Prev_Budg_Jan, Prev_Budg_Feb, Prev_Budg_Mar, Prev_Budg_Apr, Prev_Budg_May, Prev_Budg_Jun, Prev_Budg_Jul, Prev_Budg_Aug, Prev_Budg_Sep, Prev_Budg_Oct, Prev_Budg_Nov, Prev_Budg_Dec, Prev_Hist_Update, Prev_Hist_Jan, Prev_Hist_Feb, Prev_Hist_Mar, Prev_Hist_Apr, Prev_Hist_May, Prev_Hist_Jun, Prev_Hist_Jul, Prev_Hist_Aug, Prev_Hist_Sep, Prev_Hist_Oct, Prev_Hist_Nov, Prev_Hist_Dec, Header, Subtotal, Total, Operating, Net, Potential, DefaultCash, Date_Update, Updated_by, Prev_Start_Bal}
            If (Not (parentCheckBookRowByFK_CheckBook_GLAccts) Is Nothing) Then
                columnValuesArray(0) = parentCheckBookRowByFK_CheckBook_GLAccts(0)
            End If
            rowGLAcctsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGLAcctsRow)
            Return rowGLAcctsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByGroup_IDProperty_IDAccount(ByVal Group_ID As System.Guid, ByVal Property_ID As System.Guid, ByVal Account As String) As GLAcctsRow
            Return CType(Me.Rows.Find(New Object() {Group_ID, Property_ID, Account}),GLAcctsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GLAcctsDataTable = CType(MyBase.Clone,GLAcctsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLAcctsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGroup_ID = MyBase.Columns("Group_ID")
            Me.columnID = MyBase.Columns("ID")
            Me.columnProperty_ID = MyBase.Columns("Property_ID")
            Me.columnParentAccount = MyBase.Columns("ParentAccount")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnLevel = MyBase.Columns("Level")
            Me.columnMTD_Total = MyBase.Columns("MTD_Total")
            Me.columnYTD_Total = MyBase.Columns("YTD_Total")
            Me.columnFiscal_Start_Balance = MyBase.Columns("Fiscal_Start_Balance")
            Me.columnlast_Budget_Update = MyBase.Columns("last_Budget_Update")
            Me.columnBudg_Jan = MyBase.Columns("Budg_Jan")
            Me.columnBudg_Feb = MyBase.Columns("Budg_Feb")
            Me.columnBudg_Mar = MyBase.Columns("Budg_Mar")
            Me.columnBudg_Apr = MyBase.Columns("Budg_Apr")
            Me.columnBudg_May = MyBase.Columns("Budg_May")
            Me.columnBudg_Jun = MyBase.Columns("Budg_Jun")
            Me.columnBudg_Jul = MyBase.Columns("Budg_Jul")
            Me.columnBudg_Aug = MyBase.Columns("Budg_Aug")
            Me.columnBudg_Sep = MyBase.Columns("Budg_Sep")
            Me.columnBudg_Oct = MyBase.Columns("Budg_Oct")
            Me.columnBudg_Nov = MyBase.Columns("Budg_Nov")
            Me.columnBudg_Dec = MyBase.Columns("Budg_Dec")
            Me.columnProj_Budg_Jan = MyBase.Columns("Proj_Budg_Jan")
            Me.columnProj_Budg_Feb = MyBase.Columns("Proj_Budg_Feb")
            Me.columnProj_Budg_Mar = MyBase.Columns("Proj_Budg_Mar")
            Me.columnProj_Budg_Apr = MyBase.Columns("Proj_Budg_Apr")
            Me.columnProj_Budg_May = MyBase.Columns("Proj_Budg_May")
            Me.columnProj_Budg_Jun = MyBase.Columns("Proj_Budg_Jun")
            Me.columnProj_Budg_Jul = MyBase.Columns("Proj_Budg_Jul")
            Me.columnProj_Budg_Aug = MyBase.Columns("Proj_Budg_Aug")
            Me.columnProj_Budg_Sep = MyBase.Columns("Proj_Budg_Sep")
            Me.columnProj_Budg_Oct = MyBase.Columns("Proj_Budg_Oct")
            Me.columnProj_Budg_Nov = MyBase.Columns("Proj_Budg_Nov")
            Me.columnProj_Budg_Dec = MyBase.Columns("Proj_Budg_Dec")
            Me.columnHist_Jan = MyBase.Columns("Hist_Jan")
            Me.columnHist_Feb = MyBase.Columns("Hist_Feb")
            Me.columnHist_Mar = MyBase.Columns("Hist_Mar")
            Me.columnHist_Apr = MyBase.Columns("Hist_Apr")
            Me.columnHist_May = MyBase.Columns("Hist_May")
            Me.columnHist_Jun = MyBase.Columns("Hist_Jun")
            Me.columnHist_Jul = MyBase.Columns("Hist_Jul")
            Me.columnHist_Aug = MyBase.Columns("Hist_Aug")
            Me.columnHist_Sep = MyBase.Columns("Hist_Sep")
            Me.columnHist_Oct = MyBase.Columns("Hist_Oct")
            Me.columnHist_Nov = MyBase.Columns("Hist_Nov")
            Me.columnHist_Dec = MyBase.Columns("Hist_Dec")
            Me.columnLast_Update_Genl = MyBase.Columns("Last_Update_Genl")
            Me.columnPrev_YTD = MyBase.Columns("Prev_YTD")
            Me.columnPrev_Budg_Date = MyBase.Columns("Prev_Budg_Date")
            Me.columnPrev_Budg_Jan = MyBase.Columns("Prev_Budg_Jan")
            Me.columnPrev_Budg_Feb = MyBase.Columns("Prev_Budg_Feb")
            Me.columnPrev_Budg_Mar = MyBase.Columns("Prev_Budg_Mar")
            Me.columnPrev_Budg_Apr = MyBase.Columns("Prev_Budg_Apr")
            Me.columnPrev_Budg_May = MyBase.Columns("Prev_Budg_May")
            Me.columnPrev_Budg_Jun = MyBase.Columns("Prev_Budg_Jun")
            Me.columnPrev_Budg_Jul = MyBase.Columns("Prev_Budg_Jul")
            Me.columnPrev_Budg_Aug = MyBase.Columns("Prev_Budg_Aug")
            Me.columnPrev_Budg_Sep = MyBase.Columns("Prev_Budg_Sep")
            Me.columnPrev_Budg_Oct = MyBase.Columns("Prev_Budg_Oct")
            Me.columnPrev_Budg_Nov = MyBase.Columns("Prev_Budg_Nov")
            Me.columnPrev_Budg_Dec = MyBase.Columns("Prev_Budg_Dec")
            Me.columnPrev_Hist_Update = MyBase.Columns("Prev_Hist_Update")
            Me.columnPrev_Hist_Jan = MyBase.Columns("Prev_Hist_Jan")
            Me.columnPrev_Hist_Feb = MyBase.Columns("Prev_Hist_Feb")
            Me.columnPrev_Hist_Mar = MyBase.Columns("Prev_Hist_Mar")
            Me.columnPrev_Hist_Apr = MyBase.Columns("Prev_Hist_Apr")
            Me.columnPrev_Hist_May = MyBase.Columns("Prev_Hist_May")
            Me.columnPrev_Hist_Jun = MyBase.Columns("Prev_Hist_Jun")
            Me.columnPrev_Hist_Jul = MyBase.Columns("Prev_Hist_Jul")
            Me.columnPrev_Hist_Aug = MyBase.Columns("Prev_Hist_Aug")
            Me.columnPrev_Hist_Sep = MyBase.Columns("Prev_Hist_Sep")
            Me.columnPrev_Hist_Oct = MyBase.Columns("Prev_Hist_Oct")
            Me.columnPrev_Hist_Nov = MyBase.Columns("Prev_Hist_Nov")
            Me.columnPrev_Hist_Dec = MyBase.Columns("Prev_Hist_Dec")
            Me.columnHeader = MyBase.Columns("Header")
            Me.columnSubtotal = MyBase.Columns("Subtotal")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnOperating = MyBase.Columns("Operating")
            Me.columnNet = MyBase.Columns("Net")
            Me.columnPotential = MyBase.Columns("Potential")
            Me.columnDefaultCash = MyBase.Columns("DefaultCash")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
            Me.columnPrev_Start_Bal = MyBase.Columns("Prev_Start_Bal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnGroup_ID = New Global.System.Data.DataColumn("Group_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_ID)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnProperty_ID = New Global.System.Data.DataColumn("Property_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProperty_ID)
            Me.columnParentAccount = New Global.System.Data.DataColumn("ParentAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentAccount)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnLevel = New Global.System.Data.DataColumn("Level", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel)
            Me.columnMTD_Total = New Global.System.Data.DataColumn("MTD_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTD_Total)
            Me.columnYTD_Total = New Global.System.Data.DataColumn("YTD_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYTD_Total)
            Me.columnFiscal_Start_Balance = New Global.System.Data.DataColumn("Fiscal_Start_Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscal_Start_Balance)
            Me.columnlast_Budget_Update = New Global.System.Data.DataColumn("last_Budget_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_Budget_Update)
            Me.columnBudg_Jan = New Global.System.Data.DataColumn("Budg_Jan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_Jan)
            Me.columnBudg_Feb = New Global.System.Data.DataColumn("Budg_Feb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_Feb)
            Me.columnBudg_Mar = New Global.System.Data.DataColumn("Budg_Mar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_Mar)
            Me.columnBudg_Apr = New Global.System.Data.DataColumn("Budg_Apr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_Apr)
            Me.columnBudg_May = New Global.System.Data.DataColumn("Budg_May", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_May)
            Me.columnBudg_Jun = New Global.System.Data.DataColumn("Budg_Jun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_Jun)
            Me.columnBudg_Jul = New Global.System.Data.DataColumn("Budg_Jul", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_Jul)
            Me.columnBudg_Aug = New Global.System.Data.DataColumn("Budg_Aug", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_Aug)
            Me.columnBudg_Sep = New Global.System.Data.DataColumn("Budg_Sep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_Sep)
            Me.columnBudg_Oct = New Global.System.Data.DataColumn("Budg_Oct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_Oct)
            Me.columnBudg_Nov = New Global.System.Data.DataColumn("Budg_Nov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_Nov)
            Me.columnBudg_Dec = New Global.System.Data.DataColumn("Budg_Dec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudg_Dec)
            Me.columnProj_Budg_Jan = New Global.System.Data.DataColumn("Proj_Budg_Jan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_Jan)
            Me.columnProj_Budg_Feb = New Global.System.Data.DataColumn("Proj_Budg_Feb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_Feb)
            Me.columnProj_Budg_Mar = New Global.System.Data.DataColumn("Proj_Budg_Mar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_Mar)
            Me.columnProj_Budg_Apr = New Global.System.Data.DataColumn("Proj_Budg_Apr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_Apr)
            Me.columnProj_Budg_May = New Global.System.Data.DataColumn("Proj_Budg_May", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_May)
            Me.columnProj_Budg_Jun = New Global.System.Data.DataColumn("Proj_Budg_Jun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_Jun)
            Me.columnProj_Budg_Jul = New Global.System.Data.DataColumn("Proj_Budg_Jul", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_Jul)
            Me.columnProj_Budg_Aug = New Global.System.Data.DataColumn("Proj_Budg_Aug", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_Aug)
            Me.columnProj_Budg_Sep = New Global.System.Data.DataColumn("Proj_Budg_Sep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_Sep)
            Me.columnProj_Budg_Oct = New Global.System.Data.DataColumn("Proj_Budg_Oct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_Oct)
            Me.columnProj_Budg_Nov = New Global.System.Data.DataColumn("Proj_Budg_Nov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_Nov)
            Me.columnProj_Budg_Dec = New Global.System.Data.DataColumn("Proj_Budg_Dec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProj_Budg_Dec)
            Me.columnHist_Jan = New Global.System.Data.DataColumn("Hist_Jan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_Jan)
            Me.columnHist_Feb = New Global.System.Data.DataColumn("Hist_Feb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_Feb)
            Me.columnHist_Mar = New Global.System.Data.DataColumn("Hist_Mar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_Mar)
            Me.columnHist_Apr = New Global.System.Data.DataColumn("Hist_Apr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_Apr)
            Me.columnHist_May = New Global.System.Data.DataColumn("Hist_May", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_May)
            Me.columnHist_Jun = New Global.System.Data.DataColumn("Hist_Jun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_Jun)
            Me.columnHist_Jul = New Global.System.Data.DataColumn("Hist_Jul", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_Jul)
            Me.columnHist_Aug = New Global.System.Data.DataColumn("Hist_Aug", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_Aug)
            Me.columnHist_Sep = New Global.System.Data.DataColumn("Hist_Sep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_Sep)
            Me.columnHist_Oct = New Global.System.Data.DataColumn("Hist_Oct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_Oct)
            Me.columnHist_Nov = New Global.System.Data.DataColumn("Hist_Nov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_Nov)
            Me.columnHist_Dec = New Global.System.Data.DataColumn("Hist_Dec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHist_Dec)
            Me.columnLast_Update_Genl = New Global.System.Data.DataColumn("Last_Update_Genl", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Update_Genl)
            Me.columnPrev_YTD = New Global.System.Data.DataColumn("Prev_YTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_YTD)
            Me.columnPrev_Budg_Date = New Global.System.Data.DataColumn("Prev_Budg_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Date)
            Me.columnPrev_Budg_Jan = New Global.System.Data.DataColumn("Prev_Budg_Jan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Jan)
            Me.columnPrev_Budg_Feb = New Global.System.Data.DataColumn("Prev_Budg_Feb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Feb)
            Me.columnPrev_Budg_Mar = New Global.System.Data.DataColumn("Prev_Budg_Mar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Mar)
            Me.columnPrev_Budg_Apr = New Global.System.Data.DataColumn("Prev_Budg_Apr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Apr)
            Me.columnPrev_Budg_May = New Global.System.Data.DataColumn("Prev_Budg_May", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_May)
            Me.columnPrev_Budg_Jun = New Global.System.Data.DataColumn("Prev_Budg_Jun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Jun)
            Me.columnPrev_Budg_Jul = New Global.System.Data.DataColumn("Prev_Budg_Jul", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Jul)
            Me.columnPrev_Budg_Aug = New Global.System.Data.DataColumn("Prev_Budg_Aug", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Aug)
            Me.columnPrev_Budg_Sep = New Global.System.Data.DataColumn("Prev_Budg_Sep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Sep)
            Me.columnPrev_Budg_Oct = New Global.System.Data.DataColumn("Prev_Budg_Oct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Oct)
            Me.columnPrev_Budg_Nov = New Global.System.Data.DataColumn("Prev_Budg_Nov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Nov)
            Me.columnPrev_Budg_Dec = New Global.System.Data.DataColumn("Prev_Budg_Dec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Budg_Dec)
            Me.columnPrev_Hist_Update = New Global.System.Data.DataColumn("Prev_Hist_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Update)
            Me.columnPrev_Hist_Jan = New Global.System.Data.DataColumn("Prev_Hist_Jan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Jan)
            Me.columnPrev_Hist_Feb = New Global.System.Data.DataColumn("Prev_Hist_Feb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Feb)
            Me.columnPrev_Hist_Mar = New Global.System.Data.DataColumn("Prev_Hist_Mar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Mar)
            Me.columnPrev_Hist_Apr = New Global.System.Data.DataColumn("Prev_Hist_Apr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Apr)
            Me.columnPrev_Hist_May = New Global.System.Data.DataColumn("Prev_Hist_May", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_May)
            Me.columnPrev_Hist_Jun = New Global.System.Data.DataColumn("Prev_Hist_Jun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Jun)
            Me.columnPrev_Hist_Jul = New Global.System.Data.DataColumn("Prev_Hist_Jul", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Jul)
            Me.columnPrev_Hist_Aug = New Global.System.Data.DataColumn("Prev_Hist_Aug", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Aug)
            Me.columnPrev_Hist_Sep = New Global.System.Data.DataColumn("Prev_Hist_Sep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Sep)
            Me.columnPrev_Hist_Oct = New Global.System.Data.DataColumn("Prev_Hist_Oct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Oct)
            Me.columnPrev_Hist_Nov = New Global.System.Data.DataColumn("Prev_Hist_Nov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Nov)
            Me.columnPrev_Hist_Dec = New Global.System.Data.DataColumn("Prev_Hist_Dec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Hist_Dec)
            Me.columnHeader = New Global.System.Data.DataColumn("Header", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeader)
            Me.columnSubtotal = New Global.System.Data.DataColumn("Subtotal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtotal)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnOperating = New Global.System.Data.DataColumn("Operating", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperating)
            Me.columnNet = New Global.System.Data.DataColumn("Net", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet)
            Me.columnPotential = New Global.System.Data.DataColumn("Potential", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotential)
            Me.columnDefaultCash = New Global.System.Data.DataColumn("DefaultCash", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultCash)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.columnPrev_Start_Bal = New Global.System.Data.DataColumn("Prev_Start_Bal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Start_Bal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGroup_ID, Me.columnProperty_ID, Me.columnAccount}, true))
            Me.columnGroup_ID.AllowDBNull = false
            Me.columnID.AutoIncrement = true
            Me.columnProperty_ID.AllowDBNull = false
            Me.columnParentAccount.MaxLength = 20
            Me.columnAccount.AllowDBNull = false
            Me.columnAccount.MaxLength = 20
            Me.columnDescription.MaxLength = 90
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGLAcctsRow() As GLAcctsRow
            Return CType(Me.NewRow,GLAcctsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GLAcctsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GLAcctsRow)
        End Function
        
    End Class
    
End Class
