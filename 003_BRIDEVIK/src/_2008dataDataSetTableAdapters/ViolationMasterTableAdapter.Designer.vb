Option Strict Off
Option Explicit On

Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class ViolationMasterTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal ID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal RULEID As String,  _
                    ByVal TITLE As String,  _
                    ByVal CITATION As String,  _
                    ByVal VERBIAGE As String,  _
                    ByVal LETTER As String,  _
                    ByVal STEP0 As String,  _
                    ByVal Days0 As Global.System.Nullable(Of Short),  _
                    ByVal FINE0 As Global.System.Nullable(Of Decimal),  _
                    ByVal Account0 As String,  _
                    ByVal Letter0 As String,  _
                    ByVal STEP1 As String,  _
                    ByVal Days1 As Global.System.Nullable(Of Short),  _
                    ByVal FINE1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Account1 As String,  _
                    ByVal Letter1 As String,  _
                    ByVal STEP2 As String,  _
                    ByVal Days2 As Global.System.Nullable(Of Short),  _
                    ByVal FINE2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Account2 As String,  _
                    ByVal Letter2 As String,  _
                    ByVal STEP3 As String,  _
                    ByVal Days3 As Global.System.Nullable(Of Short),  _
                    ByVal FINE3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Account3 As String,  _
                    ByVal Letter3 As String,  _
                    ByVal STEP4 As String,  _
                    ByVal Days4 As Global.System.Nullable(Of Short),  _
                    ByVal FINE4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Account4 As String,  _
                    ByVal Letter4 As String,  _
                    ByVal STEP5 As String,  _
                    ByVal Days5 As Global.System.Nullable(Of Short),  _
                    ByVal FINE5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Account5 As String,  _
                    ByVal Letter5 As String,  _
                    ByVal STEP6 As String,  _
                    ByVal Days6 As Global.System.Nullable(Of Short),  _
                    ByVal FINE6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Account6 As String,  _
                    ByVal Letter6 As String,  _
                    ByVal STEP7 As String,  _
                    ByVal Days7 As Global.System.Nullable(Of Short),  _
                    ByVal FINE7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Account7 As String,  _
                    ByVal Letter7 As String,  _
                    ByVal STEP8 As String,  _
                    ByVal Days8 As Global.System.Nullable(Of Short),  _
                    ByVal FINE8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Letter8 As String,  _
                    ByVal Account8 As String,  _
                    ByVal STEP9 As String,  _
                    ByVal Days9 As Global.System.Nullable(Of Short),  _
                    ByVal FINE9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Account9 As String,  _
                    ByVal Letter9 As String,  _
                    ByVal Date_Update As Global.System.Nullable(Of Date),  _
                    ByVal Updated_by As String) As Integer
            If (ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (RULEID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(RULEID,String)
            End If
            If (TITLE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(TITLE,String)
            End If
            If (CITATION Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CITATION,String)
            End If
            If (VERBIAGE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(VERBIAGE,String)
            End If
            If (LETTER Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(LETTER,String)
            End If
            If (STEP0 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(STEP0,String)
            End If
            If (Days0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Days0.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (FINE0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FINE0.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Account0 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Account0,String)
            End If
            If (Letter0 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Letter0,String)
            End If
            If (STEP1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(STEP1,String)
            End If
            If (Days1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Days1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (FINE1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(FINE1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Account1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Account1,String)
            End If
            If (Letter1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Letter1,String)
            End If
            If (STEP2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(STEP2,String)
            End If
            If (Days2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Days2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (FINE2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(FINE2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Account2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Account2,String)
            End If
            If (Letter2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Letter2,String)
            End If
            If (STEP3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(STEP3,String)
            End If
            If (Days3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Days3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (FINE3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(FINE3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Account3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Account3,String)
            End If
            If (Letter3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Letter3,String)
            End If
            If (STEP4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(STEP4,String)
            End If
            If (Days4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Days4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (FINE4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(FINE4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Account4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Account4,String)
            End If
            If (Letter4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Letter4,String)
            End If
            If (STEP5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(STEP5,String)
            End If
            If (Days5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Days5.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (FINE5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(FINE5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Account5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Account5,String)
            End If
            If (Letter5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Letter5,String)
            End If
            If (STEP6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(STEP6,String)
            End If
            If (Days6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Days6.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (FINE6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(FINE6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Account6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Account6,String)
            End If
            If (Letter6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Letter6,String)
            End If
            If (STEP7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(STEP7,String)
            End If
            If (Days7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Days7.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (FINE7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(FINE7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Account7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Account7,String)
            End If
            If (Letter7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Letter7,String)
            End If
            If (STEP8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(STEP8,String)
            End If
            If (Days8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Days8.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (FINE8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(FINE8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Letter8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Letter8,String)
            End If
            If (Account8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Account8,String)
            End If
            If (STEP9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(STEP9,String)
            End If
            If (Days9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Days9.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (FINE9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(FINE9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Account9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Account9,String)
            End If
            If (Letter9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Letter9,String)
            End If
            If (Date_Update.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Date_Update.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Updated_by Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Updated_by,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
