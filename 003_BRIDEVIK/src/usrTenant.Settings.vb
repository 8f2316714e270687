' Lets a hosting form set the tenant control's property data source, abandon a pending tenant
' edit, and switch toolbar captions on or off across every strip and navigator the control owns.
Imports System.Windows.Forms

Partial Public Class usrTenant
    Inherits System.Windows.Forms.UserControl

    Public WriteOnly Property NewProperty() As BindingSource
        Set(ByVal Value As BindingSource)
            PropertyBindingSource = Value
        End Set
    End Property

    Public Sub CancelNew()
        ' Discards uncommitted changes to the current tenant item before the tabs become usable
        ' again.
        TenantBindingSource.CancelEdit()
        TabControl1.Enabled = True
    End Sub

    Public WriteOnly Property ShowCaption() As Boolean
        Set(ByVal Value As Boolean)
            ' The flag is stored first, then applied to all seven toolbars and navigators.
            bShowCaption = Value
            modGeneral.UpdateToolbar(ToolStrip1, bShowCaption)
            modGeneral.UpdateToolbar(ToolStrip3, bShowCaption)
            modGeneral.UpdateToolbar(BindingNavigator1, bShowCaption)
            modGeneral.UpdateToolbar(BindingNavigator2, bShowCaption)
            modGeneral.UpdateToolbar(BindingNavigator3, bShowCaption)
            modGeneral.UpdateToolbar(BindingNavigator4, bShowCaption)
            modGeneral.UpdateToolbar(BindingNavigator5, bShowCaption)
        End Set
    End Property

End Class
