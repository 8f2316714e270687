''' <summary>The tenant the form opens on.</summary>
Partial Public Class frmTenant

    ''' <summary>The tenant (its ID) to select when the form is shown.</summary>
    Public WriteOnly Property SetTenant() As String
        Set(ByVal value As String)
            If value > "" Then NewTenant = New Guid(value)
        End Set
    End Property

End Class
