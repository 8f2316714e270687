Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GLAcctsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnGroup_ID As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnProperty_ID As Global.System.Data.DataColumn
        
        Private columnParentAccount As Global.System.Data.DataColumn
        
        Private columnAccount As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnLevel As Global.System.Data.DataColumn
        
        Private columnMTD_Total As Global.System.Data.DataColumn
        
        Private columnYTD_Total As Global.System.Data.DataColumn
        
        Private columnFiscal_Start_Balance As Global.System.Data.DataColumn
        
        Private columnlast_Budget_Update As Global.System.Data.DataColumn
        
        Private columnBudg_Jan As Global.System.Data.DataColumn
        
        Private columnBudg_Feb As Global.System.Data.DataColumn
        
        Private columnBudg_Mar As Global.System.Data.DataColumn
        
        Private columnBudg_Apr As Global.System.Data.DataColumn
        
        Private columnBudg_May As Global.System.Data.DataColumn
        
        Private columnBudg_Jun As Global.System.Data.DataColumn
        
        Private columnBudg_Jul As Global.System.Data.DataColumn
        
        Private columnBudg_Aug As Global.System.Data.DataColumn
        
        Private columnBudg_Sep As Global.System.Data.DataColumn
        
        Private columnBudg_Oct As Global.System.Data.DataColumn
        
        Private columnBudg_Nov As Global.System.Data.DataColumn
        
        Private columnBudg_Dec As Global.System.Data.DataColumn
        
        Private columnProj_Budg_Jan As Global.System.Data.DataColumn
        
        Private columnProj_Budg_Feb As Global.System.Data.DataColumn
        
        Private columnProj_Budg_Mar As Global.System.Data.DataColumn
        
        Private columnProj_Budg_Apr As Global.System.Data.DataColumn
        
        Private columnProj_Budg_May As Global.System.Data.DataColumn
        
        Private columnProj_Budg_Jun As Global.System.Data.DataColumn
        
        Private columnProj_Budg_Jul As Global.System.Data.DataColumn
        
        Private columnProj_Budg_Aug As Global.System.Data.DataColumn
        
        Private columnProj_Budg_Sep As Global.System.Data.DataColumn
        
        Private columnProj_Budg_Oct As Global.System.Data.DataColumn
        
        Private columnProj_Budg_Nov As Global.System.Data.DataColumn
        
        Private columnProj_Budg_Dec As Global.System.Data.DataColumn
        
        Private columnHist_Jan As Global.System.Data.DataColumn
        
        Private columnHist_Feb As Global.System.Data.DataColumn
        
        Private columnHist_Mar As Global.System.Data.DataColumn
        
        Private columnHist_Apr As Global.System.Data.DataColumn
        
        Private columnHist_May As Global.System.Data.DataColumn
        
        Private columnHist_Jun As Global.System.Data.DataColumn
        
        Private columnHist_Jul As Global.System.Data.DataColumn
        
        Private columnHist_Aug As Global.System.Data.DataColumn
        
        Private columnHist_Sep As Global.System.Data.DataColumn
        
        Private columnHist_Oct As Global.System.Data.DataColumn
        
        Private columnHist_Nov As Global.System.Data.DataColumn
        
        Private columnHist_Dec As Global.System.Data.DataColumn
        
        Private columnLast_Update_Genl As Global.System.Data.DataColumn
        
        Private columnPrev_YTD As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Date As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Jan As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Feb As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Mar As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Apr As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_May As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Jun As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Jul As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Aug As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Sep As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Oct As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Nov As Global.System.Data.DataColumn
        
        Private columnPrev_Budg_Dec As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Update As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Jan As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Feb As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Mar As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Apr As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_May As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Jun As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Jul As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Aug As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Sep As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Oct As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Nov As Global.System.Data.DataColumn
        
        Private columnPrev_Hist_Dec As Global.System.Data.DataColumn
        
        Private columnHeader As Global.System.Data.DataColumn
        
        Private columnSubtotal As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnOperating As Global.System.Data.DataColumn
        
        Private columnNet As Global.System.Data.DataColumn
        
        Private columnPotential As Global.System.Data.DataColumn
        
        Private columnDefaultCash As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        Private columnPrev_Start_Bal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GLAccts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Group_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Property_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParentAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MTD_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTD_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YTD_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYTD_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiscal_Start_BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscal_Start_Balance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_Budget_UpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlast_Budget_Update
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_JanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_Jan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_FebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_Feb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_MarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_Mar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_AprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_Apr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_MayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_May
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_JunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_Jun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_JulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_Jul
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_AugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_Aug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_SepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_Sep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_OctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_Oct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_NovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_Nov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budg_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudg_Dec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_JanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_Jan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_FebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_Feb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_MarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_Mar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_AprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_Apr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_MayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_May
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_JunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_Jun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_JulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_Jul
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_AugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_Aug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_SepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_Sep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_OctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_Oct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_NovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_Nov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proj_Budg_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProj_Budg_Dec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_JanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_Jan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_FebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_Feb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_MarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_Mar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_AprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_Apr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_MayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_May
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_JunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_Jun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_JulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_Jul
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_AugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_Aug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_SepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_Sep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_OctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_Oct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_NovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_Nov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hist_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHist_Dec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Last_Update_GenlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Update_Genl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_YTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_YTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_JanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Jan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_FebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Feb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_MarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Mar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_AprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Apr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_MayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_May
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_JunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Jun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_JulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Jul
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_AugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Aug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_SepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Sep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_OctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Oct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_NovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Nov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Budg_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Budg_Dec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_UpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Update
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_JanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Jan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_FebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Feb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_MarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Mar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_AprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Apr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_MayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_May
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_JunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Jun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_JulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Jul
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_AugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Aug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_SepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Sep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_OctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Oct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_NovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Nov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Hist_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Hist_Dec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OperatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PotentialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotential
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefaultCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date_UpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Update
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Updated_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdated_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prev_Start_BalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Start_Bal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GLAcctsRow
            Get
                Return CType(Me.Rows(index),GLAcctsRow)
            End Get
        End Property
        
        Public Event GLAcctsRowChanging As GLAcctsRowChangeEventHandler
        
        Public Event GLAcctsRowChanged As GLAcctsRowChangeEventHandler
        
        Public Event GLAcctsRowDeleting As GLAcctsRowChangeEventHandler
        
        Public Event GLAcctsRowDeleted As GLAcctsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGLAcctsRow(ByVal row As GLAcctsRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
