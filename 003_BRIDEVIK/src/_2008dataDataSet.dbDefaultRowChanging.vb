' Extends a partial data table with a handler for its row-changing event; the handler's body takes
' no action.
Partial Class _2008dataDataSet


    Partial Public Class dbDefaultDataTable
        ''' <summary>
        ''' Handles Me wires this handler automatically, so no AddHandler call is needed.
        ''' </summary>
        Private Sub dbDefaultDataTable_dbDefaultRowChanging(ByVal sender As System.Object, ByVal e As dbDefaultRowChangeEvent) Handles Me.dbDefaultRowChanging

        End Sub

    End Class

End Class
