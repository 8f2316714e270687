Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbDefaultRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbDefault As dbDefaultDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor1099Form() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Vendor1099FormColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendor1099Form' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Vendor1099FormColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check_PostDate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Check_PostDateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_PostDate' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Check_PostDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeadZero() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.LeadZeroColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeadZero' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.LeadZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Computer_Gen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Computer_GenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Computer_Gen' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Computer_GenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseCurrentDate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.UseCurrentDateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseCurrentDate' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.UseCurrentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateDefault() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.DateDefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDefault' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.DateDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowIndicator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.ShowIndicatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowIndicator' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.ShowIndicatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Step0() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Step0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Step0' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Step0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Step1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Step1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Step1' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Step1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Step2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Step2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Step2' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Step2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Step3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Step3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Step3' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Step3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Step4() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Step4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Step4' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Step4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Step5() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Step5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Step5' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Step5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Step6() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Step6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Step6' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Step6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Step7() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Step7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Step7' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Step7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Step8() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Step8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Step8' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Step8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Step9() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Step9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Step9' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Step9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PasswordsEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.PasswordsEnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordsEnabled' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.PasswordsEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailedJournal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.DetailedJournalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailedJournal' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.DetailedJournalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultState() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.DefaultStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultState' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.DefaultStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesTax() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.SalesTaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesTax' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.SalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogError() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.LogErrorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogError' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.LogErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Canada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.CanadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Canada' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.CanadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.AutoPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoPost' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.AutoPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbDefault.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'dbDefault' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbDefault.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDirectoryNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.DirectoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDirectoryNull()
            Me(Me.tabledbDefault.DirectoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLast_PropertyNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Last_PropertyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLast_PropertyNull()
            Me(Me.tabledbDefault.Last_PropertyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersionNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersionNull()
            Me(Me.tabledbDefault.VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSavePwdNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.SavePwdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSavePwdNull()
            Me(Me.tabledbDefault.SavePwdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLast_PwdNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Last_PwdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLast_PwdNull()
            Me(Me.tabledbDefault.Last_PwdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLast_UserNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Last_UserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLast_UserNull()
            Me(Me.tabledbDefault.Last_UserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLast_CkBookNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Last_CkBookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLast_CkBookNull()
            Me(Me.tabledbDefault.Last_CkBookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReport_FullNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Report_FullColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReport_FullNull()
            Me(Me.tabledbDefault.Report_FullColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostingDateNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.PostingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostingDateNull()
            Me(Me.tabledbDefault.PostingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwner1099FormNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Owner1099FormColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwner1099FormNull()
            Me(Me.tabledbDefault.Owner1099FormColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendor1099FormNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Vendor1099FormColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendor1099FormNull()
            Me(Me.tabledbDefault.Vendor1099FormColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheck_PostDateNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Check_PostDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheck_PostDateNull()
            Me(Me.tabledbDefault.Check_PostDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeadZeroNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.LeadZeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeadZeroNull()
            Me(Me.tabledbDefault.LeadZeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComputer_GenNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Computer_GenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComputer_GenNull()
            Me(Me.tabledbDefault.Computer_GenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseCurrentDateNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.UseCurrentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseCurrentDateNull()
            Me(Me.tabledbDefault.UseCurrentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateDefaultNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.DateDefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateDefaultNull()
            Me(Me.tabledbDefault.DateDefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowIndicatorNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.ShowIndicatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowIndicatorNull()
            Me(Me.tabledbDefault.ShowIndicatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStep0Null() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Step0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStep0Null()
            Me(Me.tabledbDefault.Step0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStep1Null() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Step1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStep1Null()
            Me(Me.tabledbDefault.Step1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStep2Null() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Step2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStep2Null()
            Me(Me.tabledbDefault.Step2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStep3Null() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Step3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStep3Null()
            Me(Me.tabledbDefault.Step3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStep4Null() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Step4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStep4Null()
            Me(Me.tabledbDefault.Step4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStep5Null() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Step5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStep5Null()
            Me(Me.tabledbDefault.Step5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStep6Null() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Step6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStep6Null()
            Me(Me.tabledbDefault.Step6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStep7Null() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Step7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStep7Null()
            Me(Me.tabledbDefault.Step7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStep8Null() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Step8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStep8Null()
            Me(Me.tabledbDefault.Step8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStep9Null() As Boolean
            Return Me.IsNull(Me.tabledbDefault.Step9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStep9Null()
            Me(Me.tabledbDefault.Step9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordsEnabledNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.PasswordsEnabledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordsEnabledNull()
            Me(Me.tabledbDefault.PasswordsEnabledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailedJournalNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.DetailedJournalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailedJournalNull()
            Me(Me.tabledbDefault.DetailedJournalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefaultStateNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.DefaultStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefaultStateNull()
            Me(Me.tabledbDefault.DefaultStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.SalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxNull()
            Me(Me.tabledbDefault.SalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogErrorNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.LogErrorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogErrorNull()
            Me(Me.tabledbDefault.LogErrorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanadaNull() As Boolean
            Return Me.IsNull(Me.tabledbDefault.CanadaColumn)
        End Function
        
    End Class
    
End Class
