Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ViolationMasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account2() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Account2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account2' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Account2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letter2() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Letter2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter2' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Letter2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STEP3() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.STEP3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STEP3' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.STEP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Days3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days3' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Days3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINE3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.FINE3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINE3' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.FINE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account3() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Account3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account3' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Account3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letter3() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Letter3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter3' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Letter3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STEP4() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.STEP4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STEP4' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.STEP4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Days4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days4' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Days4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINE4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.FINE4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINE4' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.FINE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account4() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Account4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account4' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Account4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letter4() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Letter4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter4' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Letter4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STEP5() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.STEP5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STEP5' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.STEP5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days5() As Short
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Days5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days5' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Days5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINE5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.FINE5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINE5' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.FINE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account5() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Account5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account5' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Account5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letter5() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Letter5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter5' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Letter5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STEP6() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.STEP6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STEP6' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.STEP6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days6() As Short
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Days6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days6' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Days6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINE6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.FINE6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINE6' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.FINE6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account6() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Account6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account6' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Account6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letter6() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Letter6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter6' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Letter6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STEP7() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.STEP7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STEP7' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.STEP7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days7() As Short
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Days7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days7' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Days7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINE7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.FINE7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINE7' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.FINE7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account7() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Account7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account7' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Account7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letter7() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Letter7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter7' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Letter7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STEP8() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.STEP8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STEP8' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.STEP8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days8() As Short
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Days8Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days8' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Days8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINE8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.FINE8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINE8' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.FINE8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letter8() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Letter8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter8' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Letter8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account8() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Account8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account8' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Account8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STEP9() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.STEP9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STEP9' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.STEP9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days9() As Short
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Days9Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days9' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Days9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINE9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.FINE9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINE9' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.FINE9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account9() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Account9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account9' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Account9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letter9() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Letter9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter9' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Letter9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableViolationMaster.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'ViolationMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViolationMaster.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRULEIDNull() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.RULEIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRULEIDNull()
            Me(Me.tableViolationMaster.RULEIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTITLENull() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTITLENull()
            Me(Me.tableViolationMaster.TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCITATIONNull() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.CITATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCITATIONNull()
            Me(Me.tableViolationMaster.CITATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVERBIAGENull() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.VERBIAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVERBIAGENull()
            Me(Me.tableViolationMaster.VERBIAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLETTERNull() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.LETTERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLETTERNull()
            Me(Me.tableViolationMaster.LETTERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTEP0Null() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.STEP0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTEP0Null()
            Me(Me.tableViolationMaster.STEP0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDays0Null() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.Days0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDays0Null()
            Me(Me.tableViolationMaster.Days0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFINE0Null() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.FINE0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFINE0Null()
            Me(Me.tableViolationMaster.FINE0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccount0Null() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.Account0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccount0Null()
            Me(Me.tableViolationMaster.Account0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLetter0Null() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.Letter0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLetter0Null()
            Me(Me.tableViolationMaster.Letter0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTEP1Null() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.STEP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTEP1Null()
            Me(Me.tableViolationMaster.STEP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDays1Null() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.Days1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDays1Null()
            Me(Me.tableViolationMaster.Days1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFINE1Null() As Boolean
            Return Me.IsNull(Me.tableViolationMaster.FINE1Column)
        End Function
        
    End Class
    
End Class
