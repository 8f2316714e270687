Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GLAcctsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_Apr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_AprColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_Apr' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_AprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_May() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_MayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_May' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_Jun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_JunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_Jun' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_JunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_Jul() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_JulColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_Jul' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_JulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_Aug() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_AugColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_Aug' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_Sep() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_SepColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_Sep' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_Oct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_OctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_Oct' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_Nov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_NovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_Nov' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budg_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Budg_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budg_Dec' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Budg_DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_Jan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_JanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_Jan' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_Feb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_FebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_Feb' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_Mar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_MarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_Mar' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_Apr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_AprColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_Apr' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_AprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_May() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_MayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_May' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_Jun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_JunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_Jun' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_JunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_Jul() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_JulColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_Jul' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_JulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_Aug() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_AugColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_Aug' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_Sep() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_SepColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_Sep' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_Oct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_OctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_Oct' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_Nov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_NovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_Nov' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proj_Budg_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Proj_Budg_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proj_Budg_Dec' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Proj_Budg_DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_Jan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_JanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_Jan' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_Feb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_FebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_Feb' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_Mar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_MarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_Mar' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_Apr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_AprColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_Apr' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_AprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_May() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_MayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_May' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_Jun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_JunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_Jun' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_JunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_Jul() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_JulColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_Jul' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_JulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_Aug() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_AugColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_Aug' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_Sep() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_SepColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_Sep' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_Oct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_OctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_Oct' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_Nov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_NovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_Nov' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hist_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Hist_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hist_Dec' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Hist_DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_Update_Genl() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Last_Update_GenlColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last_Update_Genl' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Last_Update_GenlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_YTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_YTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_YTD' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_YTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Date' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Jan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_JanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Jan' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Feb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_FebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Feb' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Mar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_MarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Mar' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Apr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_AprColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Apr' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_AprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_May() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_MayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_May' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Jun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_JunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Jun' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_JunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prev_Budg_Jul() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLAccts.Prev_Budg_JulColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prev_Budg_Jul' in table 'GLAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLAccts.Prev_Budg_JulColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
