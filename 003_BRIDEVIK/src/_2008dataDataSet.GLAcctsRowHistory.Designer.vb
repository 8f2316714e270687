Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GLAcctsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Aug() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_AugColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Aug' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Sep() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_SepColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Sep' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Oct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_OctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Oct' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Nov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_NovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Nov' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Dec' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Update' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Jan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_JanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Jan' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Feb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_FebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Feb' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Mar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_MarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Mar' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Apr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_AprColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Apr' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_AprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_May() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_MayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_May' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Jun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_JunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Jun' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_JunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Jul() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_JulColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Jul' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_JulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Aug() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_AugColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Aug' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Sep() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_SepColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Sep' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Oct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_OctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Oct' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Nov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_NovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Nov' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Hist_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Hist_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Hist_Dec' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Hist_DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Header() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.HeaderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Header' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.HeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subtotal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.SubtotalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subtotal' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.SubtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.TotalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Operating() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.OperatingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Operating' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.OperatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Net() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.NetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.NetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Potential() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.PotentialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Potential' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.PotentialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultCash() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.DefaultCashColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultCash' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.DefaultCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Start_Bal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Start_BalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Start_Bal' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Start_BalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckBookRow() As CheckBookRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CheckBook_GLAccts")),CheckBookRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CheckBook_GLAccts"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableGLAccts.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParentAccountNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.ParentAccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParentAccountNull()
            Me(Me.tableGLAccts.ParentAccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableGLAccts.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLevelNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.LevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLevelNull()
            Me(Me.tableGLAccts.LevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMTD_TotalNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.MTD_TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMTD_TotalNull()
            Me(Me.tableGLAccts.MTD_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYTD_TotalNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.YTD_TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYTD_TotalNull()
            Me(Me.tableGLAccts.YTD_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiscal_Start_BalanceNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Fiscal_Start_BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiscal_Start_BalanceNull()
            Me(Me.tableGLAccts.Fiscal_Start_BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islast_Budget_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.last_Budget_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlast_Budget_UpdateNull()
            Me(Me.tableGLAccts.last_Budget_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_JanNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_JanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_JanNull()
            Me(Me.tableGLAccts.Budg_JanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_FebNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_FebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_FebNull()
            Me(Me.tableGLAccts.Budg_FebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_MarNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_MarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_MarNull()
            Me(Me.tableGLAccts.Budg_MarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_AprNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_AprColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_AprNull()
            Me(Me.tableGLAccts.Budg_AprColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_MayNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_MayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_MayNull()
            Me(Me.tableGLAccts.Budg_MayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_JunNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_JunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_JunNull()
            Me(Me.tableGLAccts.Budg_JunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_JulNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_JulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_JulNull()
            Me(Me.tableGLAccts.Budg_JulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_AugNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_AugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_AugNull()
            Me(Me.tableGLAccts.Budg_AugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_SepNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_SepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_SepNull()
            Me(Me.tableGLAccts.Budg_SepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_OctNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_OctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_OctNull()
            Me(Me.tableGLAccts.Budg_OctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_NovNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_NovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_NovNull()
            Me(Me.tableGLAccts.Budg_NovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudg_DecNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Budg_DecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudg_DecNull()
            Me(Me.tableGLAccts.Budg_DecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_JanNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_JanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_JanNull()
            Me(Me.tableGLAccts.Proj_Budg_JanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_FebNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_FebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_FebNull()
            Me(Me.tableGLAccts.Proj_Budg_FebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_MarNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_MarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_MarNull()
            Me(Me.tableGLAccts.Proj_Budg_MarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_AprNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_AprColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_AprNull()
            Me(Me.tableGLAccts.Proj_Budg_AprColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_MayNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_MayColumn)
        End Function
        
    End Class
    
End Class
