Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class ViolationMasterTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal Updated_by As String,  _
                    ByVal Original_ID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_RULEID As String,  _
                    ByVal Original_TITLE As String,  _
                    ByVal Original_LETTER As String,  _
                    ByVal Original_STEP0 As String,  _
                    ByVal Original_Days0 As Global.System.Nullable(Of Short),  _
                    ByVal Original_FINE0 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Account0 As String,  _
                    ByVal Original_Letter0 As String,  _
                    ByVal Original_STEP1 As String,  _
                    ByVal Original_Days1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_FINE1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Account1 As String,  _
                    ByVal Original_Letter1 As String,  _
                    ByVal Original_STEP2 As String,  _
                    ByVal Original_Days2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_FINE2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Account2 As String,  _
                    ByVal Original_Letter2 As String,  _
                    ByVal Original_STEP3 As String,  _
                    ByVal Original_Days3 As Global.System.Nullable(Of Short),  _
                    ByVal Original_FINE3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Account3 As String,  _
                    ByVal Original_Letter3 As String,  _
                    ByVal Original_STEP4 As String,  _
                    ByVal Original_Days4 As Global.System.Nullable(Of Short),  _
                    ByVal Original_FINE4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Account4 As String,  _
                    ByVal Original_Letter4 As String,  _
                    ByVal Original_STEP5 As String,  _
                    ByVal Original_Days5 As Global.System.Nullable(Of Short),  _
                    ByVal Original_FINE5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Account5 As String,  _
                    ByVal Original_Letter5 As String,  _
                    ByVal Original_STEP6 As String,  _
                    ByVal Original_Days6 As Global.System.Nullable(Of Short),  _
                    ByVal Original_FINE6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Account6 As String,  _
                    ByVal Original_Letter6 As String,  _
                    ByVal Original_STEP7 As String,  _
                    ByVal Original_Days7 As Global.System.Nullable(Of Short),  _
                    ByVal Original_FINE7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Account7 As String,  _
                    ByVal Original_Letter7 As String,  _
                    ByVal Original_STEP8 As String,  _
                    ByVal Original_Days8 As Global.System.Nullable(Of Short),  _
                    ByVal Original_FINE8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Letter8 As String,  _
                    ByVal Original_Account8 As String,  _
                    ByVal Original_STEP9 As String,  _
                    ByVal Original_Days9 As Global.System.Nullable(Of Short),  _
                    ByVal Original_FINE9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Account9 As String,  _
                    ByVal Original_Letter9 As String,  _
                    ByVal Original_Date_Update As Global.System.Nullable(Of Date),  _
                    ByVal Original_Updated_by As String) As Integer
            Return Me.Update(Original_ID, RULEID, TITLE, CITATION, VERBIAGE, LETTER, STEP0, Days0, FINE0, Account0, Letter0, STEP1, Days1, FINE1, Account1, Letter1, STEP2, Days2, FINE2, Account2, Letter2, STEP3, Days3, FINE3, Account3, Letter3, STEP4, Days4, FINE4, Account4, Letter4, STEP5, Days5, FINE5, Account5, Letter5, STEP6, Days6, FINE6, Account6, Letter6, STEP7, Days7, FINE7, Account7, Letter7, STEP8, Days8, FINE8, Letter8, Account8, STEP9, Days9, FINE9, Account9, Letter9, Date_Update, Updated_by, Original_ID, Original_RULEID, Original_TITLE, Original_LETTER, Original_STEP0, Original_Days0, Original_FINE0, Original_Account0, Original_Letter0, Original_STEP1, Original_Days1, Original_FINE1, Original_Account1, Original_Letter1, Original_STEP2, Original_Days2, Original_FINE2, Original_Account2, Original_Letter2, Original_STEP3, Original_Days3, Original_FINE3, Original_Account3, Original_Letter3, Original_STEP4, Original_Days4, Original_FINE4, Original_Account4, Original_Letter4, Original_STEP5, Original_Days5, Original_FINE5, Original_Account5, Original_Letter5, Original_STEP6, Original_Days6, Original_FINE6, Original_Account6, Original_Letter6, Original_STEP7, Original_Days7, Original_FINE7, Original_Account7, Original_Letter7, Original_STEP8, Original_Days8, Original_FINE8, Original_Letter8, Original_Account8, Original_STEP9, Original_Days9, Original_FINE9, Original_Account9, Original_Letter9, Original_Date_Update, Original_Updated_by)
        End Function
    End Class
    
End Namespace
