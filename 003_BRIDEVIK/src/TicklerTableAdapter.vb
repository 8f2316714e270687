Namespace TicklersDataSetTableAdapters

    ' The Tickler table's adapter of TicklersDataSet (system\ticklers.mdb), whose generated code is
    ' missing; the forms set its connection to TicklerConnection.
    Public Class TicklerTableAdapter
        Inherits Global.BRIDEVIK._2008dataDataSetTableAdapters.TableAdapterBase(Of TicklersDataSet.TicklerDataTable)

        Protected Overrides Function DefaultConnectionString() As String
            Return Global.BRIDEVIK.My.MySettings.Default.TicklersConnectionString
        End Function
    End Class

End Namespace
