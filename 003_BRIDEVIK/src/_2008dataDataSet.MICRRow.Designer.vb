Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MICRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank_Addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Bank_Addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bank_Addr1' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Bank_Addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank_Addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Bank_Addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bank_Addr2' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Bank_Addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.ContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Website() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.WebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Website' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank_ABA_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Bank_ABA_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bank_ABA_Number' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Bank_ABA_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Transit_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Transit_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transit_Number' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Transit_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property On_Us_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.On_Us_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'On_Us_Number' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.On_Us_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Place_Check_Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Place_Check_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Place_Check_Number' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Place_Check_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Print_Check_Number() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Print_Check_NumberColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Print_Check_Number' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Print_Check_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZeroFill() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMICR.ZeroFillColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZeroFill' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.ZeroFillColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number_Signatures() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Number_SignaturesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number_Signatures' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Number_SignaturesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Print_Check_Amount() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Print_Check_AmountColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Print_Check_Amount' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Print_Check_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MICR_Check_Width() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMICR.MICR_Check_WidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MICR_Check_Width' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.MICR_Check_WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltCash() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMICR.AltCashColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltCash' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.AltCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MICR_font() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.MICR_fontColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MICR_font' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.MICR_fontColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MICR_size() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMICR.MICR_sizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MICR_size' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.MICR_sizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vertical_Align() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Vertical_AlignColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vertical_Align' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Vertical_AlignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MICR_Skew() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMICR.MICR_SkewColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MICR_Skew' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.MICR_SkewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Micr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMICR.MicrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Micr' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.MicrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TopMargin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMICR.TopMarginColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TopMargin' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.TopMarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeftMargin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMICR.LeftMarginColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftMargin' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.LeftMarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check_Style() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Check_StyleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_Style' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Check_StyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NextCheckNbr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMICR.NextCheckNbrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextCheckNbr' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.NextCheckNbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomCheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.CustomCheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomCheck' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.CustomCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taxid() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.TaxidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taxid' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.TaxidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tincd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMICR.TincdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tincd' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.TincdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckBookRow() As CheckBookRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CheckBook_MICR")),CheckBookRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CheckBook_MICR"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_NameNull() As Boolean
            Return Me.IsNull(Me.tableMICR.Acct_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_NameNull()
            Me(Me.tableMICR.Acct_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Name1Null() As Boolean
            Return Me.IsNull(Me.tableMICR.Acct_Name1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Name1Null()
            Me(Me.tableMICR.Acct_Name1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Addr1Null() As Boolean
            Return Me.IsNull(Me.tableMICR.Acct_Addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Addr1Null()
            Me(Me.tableMICR.Acct_Addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Addr2Null() As Boolean
            Return Me.IsNull(Me.tableMICR.Acct_Addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Addr2Null()
            Me(Me.tableMICR.Acct_Addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_MISCNull() As Boolean
            Return Me.IsNull(Me.tableMICR.Acct_MISCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_MISCNull()
            Me(Me.tableMICR.Acct_MISCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank_NameNull() As Boolean
            Return Me.IsNull(Me.tableMICR.Bank_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank_NameNull()
            Me(Me.tableMICR.Bank_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank_Addr1Null() As Boolean
            Return Me.IsNull(Me.tableMICR.Bank_Addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank_Addr1Null()
            Me(Me.tableMICR.Bank_Addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank_Addr2Null() As Boolean
            Return Me.IsNull(Me.tableMICR.Bank_Addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank_Addr2Null()
            Me(Me.tableMICR.Bank_Addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNull() As Boolean
            Return Me.IsNull(Me.tableMICR.ContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNull()
            Me(Me.tableMICR.ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableMICR.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableMICR.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableMICR.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableMICR.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebsiteNull() As Boolean
            Return Me.IsNull(Me.tableMICR.WebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebsiteNull()
            Me(Me.tableMICR.WebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank_ABA_NumberNull() As Boolean
            Return Me.IsNull(Me.tableMICR.Bank_ABA_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank_ABA_NumberNull()
            Me(Me.tableMICR.Bank_ABA_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransit_NumberNull() As Boolean
            Return Me.IsNull(Me.tableMICR.Transit_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransit_NumberNull()
            Me(Me.tableMICR.Transit_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOn_Us_NumberNull() As Boolean
            Return Me.IsNull(Me.tableMICR.On_Us_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOn_Us_NumberNull()
            Me(Me.tableMICR.On_Us_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlace_Check_NumberNull() As Boolean
            Return Me.IsNull(Me.tableMICR.Place_Check_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlace_Check_NumberNull()
            Me(Me.tableMICR.Place_Check_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrint_Check_NumberNull() As Boolean
            Return Me.IsNull(Me.tableMICR.Print_Check_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrint_Check_NumberNull()
            Me(Me.tableMICR.Print_Check_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZeroFillNull() As Boolean
            Return Me.IsNull(Me.tableMICR.ZeroFillColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZeroFillNull()
            Me(Me.tableMICR.ZeroFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumber_SignaturesNull() As Boolean
            Return Me.IsNull(Me.tableMICR.Number_SignaturesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumber_SignaturesNull()
            Me(Me.tableMICR.Number_SignaturesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrint_Check_AmountNull() As Boolean
            Return Me.IsNull(Me.tableMICR.Print_Check_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrint_Check_AmountNull()
            Me(Me.tableMICR.Print_Check_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMICR_Check_WidthNull() As Boolean
            Return Me.IsNull(Me.tableMICR.MICR_Check_WidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMICR_Check_WidthNull()
            Me(Me.tableMICR.MICR_Check_WidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltCashNull() As Boolean
            Return Me.IsNull(Me.tableMICR.AltCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltCashNull()
            Me(Me.tableMICR.AltCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMICR_fontNull() As Boolean
            Return Me.IsNull(Me.tableMICR.MICR_fontColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMICR_fontNull()
            Me(Me.tableMICR.MICR_fontColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMICR_sizeNull() As Boolean
            Return Me.IsNull(Me.tableMICR.MICR_sizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMICR_sizeNull()
            Me(Me.tableMICR.MICR_sizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVertical_AlignNull() As Boolean
            Return Me.IsNull(Me.tableMICR.Vertical_AlignColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVertical_AlignNull()
            Me(Me.tableMICR.Vertical_AlignColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
