' Defines strongly typed row classes for a typed DataSet, which read and write single columns of
' their tables through the base DataRow indexer. Each row class reaches its DataColumn objects
' through a table field, so rows are built only by their own table through a DataRowBuilder.
' Getters cast the boxed cell to the column's .NET type. For nullable columns they turn the
' InvalidCastException raised by a DBNull cell into a StrongTypingException, so callers should
' call the matching Is...Null function before a typed read. Set...Null subs store DBNull in one
' column, and ReceiptItemsRow can also move to and from its parent receipt through the relation
' named Receipts_ReceiptItems.
Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TenantAlternatesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears only EndDate. The Is and Set pairs in this class are independent, so clearing one
        ''' column never touches another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            ' Convert.DBNull is the same object as DBNull.Value. Storing it marks the cell empty
            ' and turns an Unchanged row into Modified, and the assignment throws if the column
            ' disallows nulls.
            Me(Me.tableTenantAlternates.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before a typed read of StartDate, because casting a DBNull cell to Date fails
        ''' instead of giving a default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            ' DataRow.IsNull checks the row's current value, so a cell just cleared by
            ' SetStartDateNull reads as null at once, before AcceptChanges.
            Return Me.IsNull(Me.tableTenantAlternates.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tableTenantAlternates.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Employment and Alternate each have their own null test. A filled Employment cell says
        ''' nothing about whether Alternate is filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmploymentNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.EmploymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmploymentNull()
            Me(Me.tableTenantAlternates.EmploymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. An empty string stored in Alternate is a value, so this
        ''' returns False for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlternateNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.AlternateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlternateNull()
            Me(Me.tableTenantAlternates.AlternateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Date_Update and Updated_by are separate cells. Nothing here sets one when the other is
        ''' written or cleared, so each must be tested alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            ' Clearing the update date leaves Updated_by as it was. Call SetUpdated_byNull as well
            ' if both should be empty.
            Me(Me.tableTenantAlternates.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableTenantAlternates.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Make1, Model1, Year1, Plate1 and Color1 are five independent columns. Any mix of them
        ''' may be null, so test each before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMake1Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Make1Column)
        End Function
        
        ''' <summary>
        ''' Example: after SetMake1Null, IsMake1Null returns True while IsModel1Null still returns
        ''' False if Model1 held a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMake1Null()
            Me(Me.tableTenantAlternates.Make1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModel1Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Model1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModel1Null()
            Me(Me.tableTenantAlternates.Model1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Year1 gets its own null test. A missing year is reported as DBNull here, not as a zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYear1Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Year1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYear1Null()
            Me(Me.tableTenantAlternates.Year1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Plate1 is checked apart from Plate2. The numbered columns of set 1 and set 2 never
        ''' affect each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlate1Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Plate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlate1Null()
            Me(Me.tableTenantAlternates.Plate1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Color1 follows the same rule: a DBNull cell gives True, and any stored value, even an
        ''' empty string, gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColor1Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Color1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColor1Null()
            Me(Me.tableTenantAlternates.Color1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Notes1 and Notes2 are separate cells. Clearing one keeps the other's text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotes1Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Notes1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotes1Null()
            Me(Me.tableTenantAlternates.Notes1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check Notes2 on its own. It can be filled while Notes1 is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotes2Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Notes2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotes2Null()
            Me(Me.tableTenantAlternates.Notes2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The second set's columns mirror the first set one for one, each with its own Is and Set
        ''' pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColor2Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Color2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColor2Null()
            ' Writes DBNull into Color2 only. Color1 keeps its value.
            Me(Me.tableTenantAlternates.Color2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlate2Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Plate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlate2Null()
            Me(Me.tableTenantAlternates.Plate2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Year2 is tested apart from Year1. A null in one says nothing about the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYear2Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Year2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYear2Null()
            Me(Me.tableTenantAlternates.Year2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Model2 can be null while Make2 holds a value, so test both before building any combined
        ''' text from them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModel2Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Model2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModel2Null()
            Me(Me.tableTenantAlternates.Model2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMake2Null() As Boolean
            Return Me.IsNull(Me.tableTenantAlternates.Make2Column)
        End Function
        
        ''' <summary>
        ''' The last pair of the second set. Clearing Make2 leaves Model2, Year2, Plate2 and Color2
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMake2Null()
            Me(Me.tableTenantAlternates.Make2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReceiptItemsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, kept so every accessor reaches its DataColumn
        ''' objects without casting Me.Table again.
        ''' </summary>
        Private tableReceiptItems As ReceiptItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already tied the row to its table through the builder. This
            ' cast succeeds only when a ReceiptItemsDataTable builds the row, and any other table
            ' raises InvalidCastException here.
            Me.tableReceiptItems = CType(Me.Table,ReceiptItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                ' ID has no Try block, so a DBNull cell surfaces as a plain InvalidCastException,
                ' not a StrongTypingException. The class offers no null test for ID, so it is read
                ' as always present.
                Return CType(Me(Me.tableReceiptItems.IDColumn),Integer)
            End Get
            Set
                ' The indexer converts the boxed Integer to the column's DataType and raises the
                ' table's ColumnChanging and ColumnChanged events before the value is stored.
                Me(Me.tableReceiptItems.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Receipt_ID() As System.Guid
            Get
                Try 
                    ' CType unboxes the cell. A stored Guid comes back as is, and a DBNull cell
                    ' fails the cast and is caught below.
                    Return CType(Me(Me.tableReceiptItems.Receipt_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException gets this DBNull message, even one caused by a
                    ' non-null value of another type. The original exception is kept as
                    ' InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Receipt_ID' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the boxed Guid through the indexer. It does not look up or change the row
                ' returned by the ReceiptsRow property.
                Me(Me.tableReceiptItems.Receipt_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAM_ID() As System.Guid
            Get
                Try 
                    ' Same pattern as Receipt_ID: a stored Guid is returned, and DBNull is turned
                    ' into StrongTypingException by the Catch.
                    Return CType(Me(Me.tableReceiptItems.CAM_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM_ID' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceiptItems.CAM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAM_Account() As String
            Get
                Try 
                    ' In Visual Basic, CType from a DBNull object to String throws
                    ' InvalidCastException rather than giving an empty string, so a null account
                    ' reaches the Catch.
                    Return CType(Me(Me.tableReceiptItems.CAM_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM_Account' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceiptItems.CAM_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAM_Description() As String
            Get
                Try 
                    ' A null description also throws here, so code that shows it should test
                    ' IsCAM_DescriptionNull and pick its own fallback text.
                    Return CType(Me(Me.tableReceiptItems.CAM_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM_Description' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceiptItems.CAM_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAM_Amount() As Decimal
            Get
                Try 
                    ' Example: a cell holding 125.50 is returned as 125.50D with the exact cents
                    ' kept. A DBNull cell throws instead of reading as 0.
                    Return CType(Me(Me.tableReceiptItems.CAM_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM_Amount' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and handed to the indexer, which converts it to the
                ' column's DataType if that type differs.
                Me(Me.tableReceiptItems.CAM_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check_Nbr() As String
            Get
                Try 
                    ' Check_Nbr is text, so a value such as "00042" keeps its leading zeros
                    ' exactly as stored.
                    Return CType(Me(Me.tableReceiptItems.Check_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_Nbr' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceiptItems.Check_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAM() As Boolean
            Get
                Try 
                    ' CAM, Late, Rent and Onetime are separate Boolean cells, and this row does
                    ' nothing to keep only one of them True. An empty flag throws rather than
                    ' reading as False, so test IsCAMNull first.
                    Return CType(Me(Me.tableReceiptItems.CAMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceiptItems.CAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late() As Boolean
            Get
                Try 
                    ' Late is read on its own. A DBNull Late cell throws here even if the other
                    ' flags are set.
                    Return CType(Me(Me.tableReceiptItems.LateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Late' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceiptItems.LateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent() As Boolean
            Get
                Try 
                    ' Same rule for Rent: check IsRentNull first if the cell may be empty, because
                    ' False is returned only for a stored False.
                    Return CType(Me(Me.tableReceiptItems.RentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceiptItems.RentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Onetime() As Boolean
            Get
                Try 
                    ' Onetime follows the other flags. A DBNull cell raises StrongTypingException,
                    ' never a default.
                    Return CType(Me(Me.tableReceiptItems.OnetimeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Onetime' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceiptItems.OnetimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As Integer
            Get
                Try 
                    ' The stored Integer is returned as is. A DBNull cell throws instead of giving
                    ' 0, so test IsTypeNull first wherever 0 is a real value.
                    Return CType(Me(Me.tableReceiptItems.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceiptItems.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    ' A DBNull cell throws instead of giving a default Date, so a missing update
                    ' date cannot be mistaken for a real one.
                    Return CType(Me(Me.tableReceiptItems.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceiptItems.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    ' Updated_by is text read through the same guarded cast. A null cell raises
                    ' StrongTypingException.
                    Return CType(Me(Me.tableReceiptItems.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'ReceiptItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceiptItems.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReceiptsRow() As ReceiptsRow
            Get
                ' GetParentRow follows the named relation from this row's key values to the parent
                ' table. It returns Nothing when no parent row matches, so callers must check for
                ' Nothing before using the result.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Receipts_ReceiptItems")),ReceiptsRow)
            End Get
            Set
                ' SetParentRow copies the given parent's key values into this row's relation
                ' columns. Assigning Nothing sets those columns to DBNull instead.
                Me.SetParentRow(value, Me.Table.ParentRelations("Receipts_ReceiptItems"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceipt_IDNull() As Boolean
            ' The guard to call before reading Receipt_ID: it returns True exactly when the getter
            ' would throw for a DBNull cell.
            Return Me.IsNull(Me.tableReceiptItems.Receipt_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceipt_IDNull()
            ' After this, Receipt_ID reads throw StrongTypingException until a new Guid is
            ' assigned.
            Me(Me.tableReceiptItems.Receipt_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAM_IDNull() As Boolean
            ' True when CAM_ID holds DBNull. Check it before reading CAM_ID.
            Return Me.IsNull(Me.tableReceiptItems.CAM_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAM_IDNull()
            ' Clears CAM_ID alone. CAM_Account, CAM_Description and CAM_Amount keep their values.
            Me(Me.tableReceiptItems.CAM_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAM_AccountNull() As Boolean
            ' A null account and an empty-string account differ: only the first gives True.
            Return Me.IsNull(Me.tableReceiptItems.CAM_AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAM_AccountNull()
            Me(Me.tableReceiptItems.CAM_AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAM_DescriptionNull() As Boolean
            ' Check this before showing the description, because the getter throws for DBNull.
            Return Me.IsNull(Me.tableReceiptItems.CAM_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAM_DescriptionNull()
            Me(Me.tableReceiptItems.CAM_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAM_AmountNull() As Boolean
            ' Tells a missing amount apart from a stored 0.00, which the getter alone cannot do
            ' since DBNull throws.
            Return Me.IsNull(Me.tableReceiptItems.CAM_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAM_AmountNull()
            ' Clearing the amount makes IsCAM_AmountNull return True, and CAM_Amount reads fail
            ' until a new Decimal is stored.
            Me(Me.tableReceiptItems.CAM_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheck_NbrNull() As Boolean
            ' True only for DBNull. A stored empty check number gives False.
            Return Me.IsNull(Me.tableReceiptItems.Check_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheck_NbrNull()
            Me(Me.tableReceiptItems.Check_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAMNull() As Boolean
            ' Each of the four Boolean flags has its own null test, and a null flag is neither
            ' True nor False here.
            Return Me.IsNull(Me.tableReceiptItems.CAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAMNull()
            ' Makes the CAM flag unknown, not False. Later reads throw until a Boolean is stored
            ' again.
            Me(Me.tableReceiptItems.CAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLateNull() As Boolean
            ' Check before reading Late, because a DBNull Late cell throws instead of reading as
            ' False.
            Return Me.IsNull(Me.tableReceiptItems.LateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLateNull()
            Me(Me.tableReceiptItems.LateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRentNull() As Boolean
            ' Same guard for Rent, so a read can't throw on a row whose Rent flag was never set.
            Return Me.IsNull(Me.tableReceiptItems.RentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRentNull()
            Me(Me.tableReceiptItems.RentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnetimeNull() As Boolean
            ' Test Onetime here first. The getter throws for a DBNull cell.
            Return Me.IsNull(Me.tableReceiptItems.OnetimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnetimeNull()
            Me(Me.tableReceiptItems.OnetimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            ' Separates a missing Type from a stored 0, which the Integer getter cannot express.
            Return Me.IsNull(Me.tableReceiptItems.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableReceiptItems.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            ' Returns True when no update date is stored. It is independent of IsUpdated_byNull.
            Return Me.IsNull(Me.tableReceiptItems.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableReceiptItems.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            ' Test Updated_by on its own. It can be null while Date_Update holds a value.
            Return Me.IsNull(Me.tableReceiptItems.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            ' Writes DBNull into Updated_by only. Date_Update is left as it was.
            Me(Me.tableReceiptItems.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dbDefaultRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows of this class are built only by their table through a DataRowBuilder, as the Friend
        ''' constructor allows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Stores the typed table used by every accessor below. The cast ties these rows to
            ' dbDefaultDataTable and fails for any other table.
            Me.tabledbDefault = CType(Me.Table,dbDefaultDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Directory() As String
            Get
                Try 
                    ' Directory is text. Reading a DBNull cell raises StrongTypingException, not
                    ' an empty string.
                    Return CType(Me(Me.tabledbDefault.DirectoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Directory' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.DirectoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                ' Like ReceiptItemsRow.ID, this getter is unguarded, so a DBNull cell throws a
                ' plain InvalidCastException.
                Return CType(Me(Me.tabledbDefault.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabledbDefault.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_Property() As String
            Get
                Try 
                    ' Reading throws StrongTypingException when no Last_Property value is stored.
                    Return CType(Me(Me.tabledbDefault.Last_PropertyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last_Property' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Last_PropertyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Version() As String
            Get
                Try 
                    ' Version is kept as text, so comparing two values here compares characters;
                    ' for example "10" orders before "9".
                    Return CType(Me(Me.tabledbDefault.VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Version' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SavePwd() As Boolean
            Get
                Try 
                    ' SavePwd is Boolean, and a DBNull cell throws here rather than reading as
                    ' False.
                    Return CType(Me(Me.tabledbDefault.SavePwdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavePwd' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.SavePwdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_Pwd() As String
            Get
                Try 
                    ' Returns the cell's text exactly as stored. This accessor does no conversion
                    ' beyond the cast to String.
                    Return CType(Me(Me.tabledbDefault.Last_PwdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last_Pwd' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigns the given string to Last_Pwd unchanged, through the DataRow indexer.
                Me(Me.tabledbDefault.Last_PwdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_User() As String
            Get
                Try 
                    ' Last_User is text. A DBNull cell throws StrongTypingException.
                    Return CType(Me(Me.tabledbDefault.Last_UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last_User' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Last_UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_CkBook() As String
            Get
                Try 
                    ' Last_CkBook is read as stored text, with the same DBNull handling as the
                    ' other string columns.
                    Return CType(Me(Me.tabledbDefault.Last_CkBookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last_CkBook' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Last_CkBookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Report_Full() As Boolean
            Get
                Try 
                    ' Report_Full is Boolean. An empty cell throws instead of being treated as
                    ' False.
                    Return CType(Me(Me.tabledbDefault.Report_FullColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report_Full' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Report_FullColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostingDate() As Date
            Get
                Try 
                    ' PostingDate is returned as a Date. A DBNull cell throws, so callers must
                    ' handle an unset posting date themselves.
                    Return CType(Me(Me.tabledbDefault.PostingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostingDate' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date is boxed and converted by the indexer to the column's DataType before
                ' it is stored.
                Me(Me.tabledbDefault.PostingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Owner1099Form() As String
            Get
                Try 
                    ' Owner1099Form holds text, and a DBNull cell raises StrongTypingException
                    ' with the column name in its message.
                    Return CType(Me(Me.tabledbDefault.Owner1099FormColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Owner1099Form' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the string through the indexer, which raises the table's column-change
                ' events and marks an Unchanged row as Modified.
                Me(Me.tabledbDefault.Owner1099FormColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
