Option Strict On
Option Explicit On


Namespace My

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                   If Not addedHandler Then
                        SyncLock addedHandlerLockObject
                            If Not addedHandler Then
                                AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                                addedHandler = True
                            End If
                        End SyncLock
                    End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property InfoPanel() As Boolean
            Get
                Return CType(Me("InfoPanel"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("InfoPanel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property InfoLeft() As Boolean
            Get
                Return CType(Me("InfoLeft"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("InfoLeft") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\bin\System\Tickler" & _
            "s.mdb"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property TicklersConnectionString() As String
            Get
                Return CType(Me("TicklersConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CheckPageSettings() As Global.System.Drawing.Printing.PageSettings
            Get
                Return CType(Me("CheckPageSettings"), Global.System.Drawing.Printing.PageSettings)
            End Get
            Set(ByVal value As Global.System.Drawing.Printing.PageSettings)
                Me("CheckPageSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ReportPageSettings() As Global.System.Drawing.Printing.PageSettings
            Get
                Return CType(Me("ReportPageSettings"), Global.System.Drawing.Printing.PageSettings)
            End Get
            Set(ByVal value As Global.System.Drawing.Printing.PageSettings)
                Me("ReportPageSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property EmailServer() As String
            Get
                Return CType(Me("EmailServer"), String)
            End Get
            Set(ByVal value As String)
                Me("EmailServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property EmailAccount() As String
            Get
                Return CType(Me("EmailAccount"), String)
            End Get
            Set(ByVal value As String)
                Me("EmailAccount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property UseOutlook() As Boolean
            Get
                Return CType(Me("UseOutlook"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UseOutlook") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property EmailPassword() As String
            Get
                Return CType(Me("EmailPassword"), String)
            End Get
            Set(ByVal value As String)
                Me("EmailPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property EmailEnabled() As Boolean
            Get
                Return CType(Me("EmailEnabled"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("EmailEnabled") = value
            End Set
        End Property


        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UseSeparatePreview() As Boolean
            Get
                Return CType(Me("UseSeparatePreview"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UseSeparatePreview") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property LogErrors() As Boolean
            Get
                Return CType(Me("LogErrors"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("LogErrors") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowDetails() As Boolean
            Get
                Return CType(Me("ShowDetails"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowDetails") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ShowCalendar() As Boolean
            Get
                Return CType(Me("ShowCalendar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowCalendar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowTips() As Boolean
            Get
                Return CType(Me("ShowTips"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowTips") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property OpenLastDatabase() As Boolean
            Get
                Return CType(Me("OpenLastDatabase"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OpenLastDatabase") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CheckForUpdates() As Boolean
            Get
                Return CType(Me("CheckForUpdates"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CheckForUpdates") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://www.vendor.example/bridevik10/tips.htm")> _
        Public Property TipsURL() As Global.System.Uri
            Get
                Return CType(Me("TipsURL"), Global.System.Uri)
            End Get
            Set(ByVal value As Global.System.Uri)
                Me("TipsURL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://www.vendor.example/remotesupport.aspx")> _
        Public Property SupportURL() As Global.System.Uri
            Get
                Return CType(Me("SupportURL"), Global.System.Uri)
            End Get
            Set(ByVal value As Global.System.Uri)
                Me("SupportURL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://www.vendor.example/phpnuke/modules.php?name=Forums")> _
        Public Property ForumsURL() As Global.System.Uri
            Get
                Return CType(Me("ForumsURL"), Global.System.Uri)
            End Get
            Set(ByVal value As Global.System.Uri)
                Me("ForumsURL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://www.vendor.example/")> _
        Public Property WebsiteURL() As Global.System.Uri
            Get
                Return CType(Me("WebsiteURL"), Global.System.Uri)
            End Get
            Set(ByVal value As Global.System.Uri)
                Me("WebsiteURL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DataPath() As String
            Get
                Return CType(Me("DataPath"), String)
            End Get
            Set(ByVal value As String)
                Me("DataPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TicklerPath() As String
            Get
                Return CType(Me("TicklerPath"), String)
            End Get
            Set(ByVal value As String)
                Me("TicklerPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("technical.support@vendor.example")> _
        Public Property SupportEmail() As String
            Get
                Return CType(Me("SupportEmail"), String)
            End Get
            Set(ByVal value As String)
                Me("SupportEmail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property BackupPath() As String
            Get
                Return CType(Me("BackupPath"), String)
            End Get
            Set(ByVal value As String)
                Me("BackupPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property AutoBackup() As Boolean
            Get
                Return CType(Me("AutoBackup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoBackup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PromptBackup() As Boolean
            Get
                Return CType(Me("PromptBackup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PromptBackup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property BackupAll() As Boolean
            Get
                Return CType(Me("BackupAll"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BackupAll") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\bin\System\Model.mdb"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
         Public ReadOnly Property _2008dataConnectionString() As String
            Get
                Return CType(Me("_2008dataConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MergePath() As String
            Get
                Return CType(Me("MergePath"), String)
            End Get
            Set(ByVal value As String)
                Me("MergePath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property DaysToUpdate() As Global.System.Decimal
            Get
                Return CType(Me("DaysToUpdate"), Global.System.Decimal)
            End Get
            Set(ByVal value As Global.System.Decimal)
                Me("DaysToUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2009-01-20")> _
        Public Property DateLastUpdate() As Global.System.DateTime
            Get
                Return CType(Me("DateLastUpdate"), Global.System.DateTime)
            End Get
            Set(ByVal value As Global.System.DateTime)
                Me("DateLastUpdate") = value
            End Set
        End Property


        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowTicklers() As Boolean
            Get
                Return CType(Me("ShowTicklers"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowTicklers") = value
            End Set
        End Property


        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property TicklerRight() As Boolean
            Get
                Return CType(Me("TicklerRight"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TicklerRight") = value
            End Set
        End Property


        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowWelcome() As Boolean
            Get
                Return CType(Me("ShowWelcome"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowWelcome") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://www.vendor.example/WebService.asmx"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl)> _
        Public ReadOnly Property BRIDEVIK_com_lorvivik_www_WebService() As String
            Get
                Return CType(Me("BRIDEVIK_com_lorvivik_www_WebService"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Admin")> _
        Public ReadOnly Property ExpertPassword() As String
            Get
                Return CType(Me("ExpertPassword"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property MoveInApplication() As Boolean
            Get
                Return CType(Me("MoveInApplication"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("MoveInApplication") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property EmergencyBackup() As Boolean
            Get
                Return CType(Me("EmergencyBackup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("EmergencyBackup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1990-01-01")> _
        Public Property LastEmergencyBackup() As Global.System.DateTime
            Get
                Return CType(Me("LastEmergencyBackup"), Global.System.DateTime)
            End Get
            Set(ByVal value As Global.System.DateTime)
                Me("LastEmergencyBackup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property NewVersion() As Boolean
            Get
                Return CType(Me("NewVersion"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewVersion") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property UpdateTenants() As Boolean
            Get
                Return CType(Me("UpdateTenants"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UpdateTenants") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property OpenAccounts() As Boolean
            Get
                Return CType(Me("OpenAccounts"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OpenAccounts") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property BackgroundImagePath() As String
            Get
                Return CType(Me("BackgroundImagePath"), String)
            End Get
            Set(ByVal value As String)
                Me("BackgroundImagePath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property BackgroundImage() As Integer
            Get
                Return CType(Me("BackgroundImage"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("BackgroundImage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property NumHistory() As Decimal
            Get
                Return CType(Me("NumHistory"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("NumHistory") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.BRIDEVIK.My.MySettings
            Get
                Return Global.BRIDEVIK.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
