' SOAP client proxy for a remote service with four operations: three that take no arguments and
' return a string, and Unlock, which sends a serial number, name and company and gets back an Info
' record plus a string through a ByRef parameter. Each operation has a blocking method that calls
' Invoke, and async overloads that call InvokeAsync with a callback created on first use; the
' callback raises a Completed event carrying typed event args. The endpoint comes from application
' settings. Url and UseDefaultCredentials share a flag that decides whether default credentials
' follow a localhost endpoint. Info and iEdition describe the Unlock reply as XmlSerializer reads
' it.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FHWebservice
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WebServiceSoap", [Namespace]:="http://www.vendor.example")>  _
    Partial Public Class WebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for GetUpdateVersionAsync; it stays Nothing until the first async
        ''' call, then that one delegate is reused by every later call of this operation, and the
        ''' three fields below do the same for their operations.
        ''' </summary>
        Private GetUpdateVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetClassicUpdateVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnlockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were turned on by the constructor's localhost check
        ''' rather than by a caller; while false, the Url setter may turn them off again when the
        ''' endpoint moves away from localhost.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The assignment runs through the shadowed Url setter below, so the credential rule
            ' applies even here.
            Me.Url = Global.mupdater.My.MySettings.Default.updater_FHWebservice_WebService
            ' A localhost endpoint on port 1024 or higher gets default credentials with the flag
            ' left false, so a later move to another host clears them; any other endpoint sets the
            ' flag to true, and then the Url setter never touches credentials.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Reads the old address through MyBase.Url before it is replaced, so the test must
                ' come before the assignment. For example, moving from localhost port 8080 to a
                ' remote host, with the flag still false, switches default credentials off.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays false.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even False, marks credentials as chosen by the caller, so later Url
        ''' changes leave them alone.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetUpdateVersionCompleted As GetUpdateVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetClassicUpdateVersionCompleted As GetClassicUpdateVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateVersionCompleted As UpdateVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event UnlockCompleted As UnlockCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/GetUpdateVersion", RequestNamespace:="http://www.vendor.example", ResponseNamespace:="http://www.vendor.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpdateVersion() As String
            ' New Object(-1) {} is a zero-length argument array; the first element of the response
            ' holds the return value, and CType throws if it is not a string.
            Dim results() As Object = Me.Invoke("GetUpdateVersion", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUpdateVersionAsync()
            ' Passes Nothing as userState, so this call cannot later be singled out for
            ' CancelAsync.
            Me.GetUpdateVersionAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUpdateVersionAsync(ByVal userState As Object)
            ' Builds the delegate once, so repeated async calls share one callback.
            If (Me.GetUpdateVersionOperationCompleted Is Nothing) Then
                Me.GetUpdateVersionOperationCompleted = AddressOf Me.OnGetUpdateVersionOperationCompleted
            End If
            ' Returns at once; the result reaches OnGetUpdateVersionOperationCompleted through the
            ' callback.
            Me.InvokeAsync("GetUpdateVersion", New Object(-1) {}, Me.GetUpdateVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUpdateVersionOperationCompleted(ByVal arg As Object)
            ' GetUpdateVersionCompletedEvent is the backing field Visual Basic declares for the
            ' event; it is Nothing when no handler is attached, and then the completion is
            ' dropped.
            If (Not (Me.GetUpdateVersionCompletedEvent) Is Nothing) Then
                ' Results, Error, Cancelled and UserState are copied into the typed args, so a
                ' handler reads the answer or the failure there rather than catching an exception.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUpdateVersionCompleted(Me, New GetUpdateVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/GetClassicUpdateVersion", RequestNamespace:="http://www.vendor.example", ResponseNamespace:="http://www.vendor.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClassicUpdateVersion() As String
            ' Same pattern as GetUpdateVersion, for the GetClassicUpdateVersion operation.
            Dim results() As Object = Me.Invoke("GetClassicUpdateVersion", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetClassicUpdateVersionAsync()
            Me.GetClassicUpdateVersionAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetClassicUpdateVersionAsync(ByVal userState As Object)
            ' Delegate created on first use and then reused, as for GetUpdateVersionAsync.
            If (Me.GetClassicUpdateVersionOperationCompleted Is Nothing) Then
                Me.GetClassicUpdateVersionOperationCompleted = AddressOf Me.OnGetClassicUpdateVersionOperationCompleted
            End If
            Me.InvokeAsync("GetClassicUpdateVersion", New Object(-1) {}, Me.GetClassicUpdateVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClassicUpdateVersionOperationCompleted(ByVal arg As Object)
            ' Without a handler, the completed call is ignored.
            If (Not (Me.GetClassicUpdateVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetClassicUpdateVersionCompleted(Me, New GetClassicUpdateVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/UpdateVersion", RequestNamespace:="http://www.vendor.example", ResponseNamespace:="http://www.vendor.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateVersion() As String
            ' Same zero-argument pattern, returning the string in the first response element.
            Dim results() As Object = Me.Invoke("UpdateVersion", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateVersionAsync()
            Me.UpdateVersionAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateVersionAsync(ByVal userState As Object)
            ' Delegate created on first use and then reused.
            If (Me.UpdateVersionOperationCompleted Is Nothing) Then
                Me.UpdateVersionOperationCompleted = AddressOf Me.OnUpdateVersionOperationCompleted
            End If
            Me.InvokeAsync("UpdateVersion", New Object(-1) {}, Me.UpdateVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateVersionOperationCompleted(ByVal arg As Object)
            ' Without a handler, the completed call is ignored.
            If (Not (Me.UpdateVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateVersionCompleted(Me, New UpdateVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/Unlock", RequestNamespace:="http://www.vendor.example", ResponseNamespace:="http://www.vendor.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Unlock(ByVal SerialNumber As Long, ByVal InName As String, ByVal InCompany As String, ByRef Exception As String) As Info
            ' Argument order must match the service's parameter order; the incoming Exception
            ' value is sent too, and the response then overwrites it from the second element,
            ' while the first element is cast to Info.
            Dim results() As Object = Me.Invoke("Unlock", New Object() {SerialNumber, InName, InCompany, Exception})
            Exception = CType(results(1),String)
            Return CType(results(0),Info)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnlockAsync(ByVal SerialNumber As Long, ByVal InName As String, ByVal InCompany As String, ByVal Exception As String)
            ' Exception is ByVal here; the value the service returns is read later from
            ' UnlockCompletedEventArgs.Exception.
            Me.UnlockAsync(SerialNumber, InName, InCompany, Exception, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnlockAsync(ByVal SerialNumber As Long, ByVal InName As String, ByVal InCompany As String, ByVal Exception As String, ByVal userState As Object)
            If (Me.UnlockOperationCompleted Is Nothing) Then
                Me.UnlockOperationCompleted = AddressOf Me.OnUnlockOperationCompleted
            End If
            ' Sends the same four values in the same order as the blocking Unlock.
            Me.InvokeAsync("Unlock", New Object() {SerialNumber, InName, InCompany, Exception}, Me.UnlockOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnlockOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnlockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args expose both response elements, the Info result and the returned
                ' string.
                RaiseEvent UnlockCompleted(Me, New UnlockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class; only a call started with the same userState object can
            ' be matched for cancellation.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides the localhost credential rule used by the constructor and the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A url of Nothing returns false before parsing; otherwise New Uri throws
            ' UriFormatException for a relative or malformed address.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must hold: a localhost host, matched case-insensitively, on port 8080
            ' returns true, while localhost on port 80 returns false, as does any other host.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor.example")>  _
    Partial Public Class Info
        
        ''' <summary>
        ''' Backing fields for the Unlock reply; XmlSerializer fills them through the public
        ''' properties, so the property names must match the response elements.
        ''' </summary>
        Private editionField As iEdition
        
        Private lockboxField As Boolean
        
        Private workorderField As Boolean
        
        Private apField As Boolean
        
        Private mICRField As Boolean
        
        Private trackingField As Boolean
        
        Private reportsField As Boolean
        
        Private expiredateField As Date
        
        '''<remarks/>
        Public Property Edition() As iEdition
            Get
                ' iEdition numbers run 0 to 8 without gaps, while Edition puts DEMONSTRATION at 8;
                ' an integer cast of iEdition.DEMONSTRATION (5) matches no named Edition value,
                ' and Edition.DEMONSTRATION (8) lands on iEdition.INVALIDDATEORSN.
                Return Me.editionField
            End Get
            Set
                Me.editionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Lockbox() As Boolean
            Get
                ' The boolean flags below are plain stored values with no checks of their own.
                Return Me.lockboxField
            End Get
            Set
                Me.lockboxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Workorder() As Boolean
            Get
                Return Me.workorderField
            End Get
            Set
                Me.workorderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AP() As Boolean
            Get
                Return Me.apField
            End Get
            Set
                Me.apField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MICR() As Boolean
            Get
                Return Me.mICRField
            End Get
            Set
                Me.mICRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tracking() As Boolean
            Get
                Return Me.trackingField
            End Get
            Set
                Me.trackingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Reports() As Boolean
            Get
                Return Me.reportsField
            End Get
            Set
                Me.reportsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Expiredate() As Date
            Get
                ' Holds whatever date the reply carries; no comparison with the current date
                ' happens here.
                Return Me.expiredateField
            End Get
            Set
                Me.expiredateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor.example")>  _
    Public Enum iEdition
        
        '''<remarks/>
        INVALID = 0
        
        '''<remarks/>
        EXPRESS = 1
        
        '''<remarks/>
        STANDARD = 2
        
        '''<remarks/>
        UNLIMITED = 3
        
        '''<remarks/>
        ENTERPRISE = 4
        
        '''<remarks/>
        DEMONSTRATION = 5
        
        '''<remarks/>
        BETA = 6
        
        '''<remarks/>
        INVALIDCODE = 7
        
        '''<remarks/>
        INVALIDDATEORSN = 8
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetUpdateVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetUpdateVersionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetUpdateVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The response elements in service order; this operation reads only the first.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is kept as given; it is read only through Result.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws InvalidOperationException if the call was cancelled, or
                ' TargetInvocationException wrapping Error if it failed, before the results are
                ' touched.
                Me.RaiseExceptionIfNecessary
                ' Reached only after a successful, uncancelled call.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetClassicUpdateVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetClassicUpdateVersionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UpdateVersionCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateVersionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UnlockCompletedEventHandler(ByVal sender As Object, ByVal e As UnlockCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetClassicUpdateVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The response elements in service order; only the first is read.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on cancellation or failure before the results are read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The response elements in service order; only the first is read.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on cancellation or failure before the results are read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UnlockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The Unlock reply holds two elements: the Info record first and the returned string
        ''' second.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Info
            Get
                ' Throws on cancellation or failure, so a handler should check Error or Cancelled
                ' before reading this.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Info)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property Exception() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The second element is the string the service sent back for the Exception
                ' parameter, guarded the same way as Result.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
End Namespace
