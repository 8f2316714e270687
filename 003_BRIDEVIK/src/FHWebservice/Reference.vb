' Acts as a SOAP client for a single remote Unlock operation. The operation sends a serial number,
' a name and a company, and returns an Info record holding an edition, Boolean flags and an expiry
' date, plus an out string. WebService reads its endpoint from application settings. It tracks
' whether UseDefaultCredentials was chosen explicitly, so that moving Url away from a local
' endpoint can undo a credentials default the constructor turned on. Synchronous calls go through
' Invoke. Asynchronous calls go through InvokeAsync with a cached callback that wraps the raw
' results in UnlockCompletedEventArgs and raises UnlockCompleted.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FHWebservice
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WebServiceSoap", [Namespace]:="http://www.lorvivik.com")>  _
    Partial Public Class WebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created lazily by the first UnlockAsync and reused by every later async call; it routes
        ''' completion into OnUnlockOperationCompleted.
        ''' </summary>
        Private UnlockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the constructor's local-endpoint default is in force; that state is
        ''' what lets the Url setter switch the default off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowing Url setter below, not straight to the
            ' base class.
            Me.Url = My.MySettings.Default.BRIDEVIK_com_lorvivik_www_WebService
            ' Example: an endpoint on host localhost, port 8080, passes both tests (port at least
            ' 1024, host localhost), so the current user's credentials are switched on as an
            ' implicit default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadow setter marks the flag true here, so the next line must follow it to
                ' mark the choice as implicit again.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint counts as explicit, so later Url changes never alter the
                ' credentials setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Only an implicit default from a local endpoint is undone, and only when the new
                ' address is not local. Moving from localhost:8080 to a remote host clears
                ' UseDefaultCredentials; moving between two local ports keeps it.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase directly so the explicit flag stays false.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any explicit assignment, true or false, protects the setting from later Url
                ' changes.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event UnlockCompleted As UnlockCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.lorvivik.com/Unlock", RequestNamespace:="http://www.lorvivik.com", ResponseNamespace:="http://www.lorvivik.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Unlock(ByVal SerialNumber As Long, ByVal InName As String, ByVal InCompany As String, ByRef Exception As String) As Info
            ' Arguments go in declared order, including the ByRef Exception. The returned array
            ' holds the Info at index 0 and the updated out value at index 1.
            Dim results() As Object = Me.Invoke("Unlock", New Object() {SerialNumber, InName, InCompany, Exception})
            ' This is a string the service hands back, separate from any exception Invoke itself
            ' throws.
            Exception = CType(results(1),String)
            Return CType(results(0),Info)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnlockAsync(ByVal SerialNumber As Long, ByVal InName As String, ByVal InCompany As String, ByVal Exception As String)
            ' This overload sends no user state. In the async form, the returned Exception value
            ' is read from UnlockCompletedEventArgs.Exception.
            Me.UnlockAsync(SerialNumber, InName, InCompany, Exception, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnlockAsync(ByVal SerialNumber As Long, ByVal InName As String, ByVal InCompany As String, ByVal Exception As String, ByVal userState As Object)
            If (Me.UnlockOperationCompleted Is Nothing) Then
                Me.UnlockOperationCompleted = AddressOf Me.OnUnlockOperationCompleted
            End If
            ' The call returns at once. Completion arrives through the cached callback, and
            ' userState comes back on the event args so a reply can be matched to its call or
            ' passed to CancelAsync.
            Me.InvokeAsync("Unlock", New Object() {SerialNumber, InName, InCompany, Exception}, Me.UnlockOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnlockOperationCompleted(ByVal arg As Object)
            ' UnlockCompletedEvent is the backing field Visual Basic creates for the event. With
            ' no handler attached, the results are discarded.
            If (Not (Me.UnlockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnlockCompleted(Me, New UnlockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Pass the same userState object that was given to UnlockAsync to cancel that pending
            ' call.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Nothing or empty never counts as local, so the credentials default is left
                ' alone.
                Return false
            End If
            ' A relative or malformed address throws UriFormatException here, which surfaces from
            ' the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.lorvivik.com")>  _
    Partial Public Class Info
        
        ''' <summary>
        ''' Edition reported by the service, one of the iEdition values. Each field below is
        ''' serialized as an XML element named after its property.
        ''' </summary>
        Private editionField As iEdition
        
        Private lockboxField As Boolean
        
        Private workorderField As Boolean
        
        Private apField As Boolean
        
        Private mICRField As Boolean
        
        Private trackingField As Boolean
        
        Private reportsField As Boolean
        
        ''' <summary>
        ''' If the response omits this element, the field stays at the default Date value.
        ''' </summary>
        Private expiredateField As Date
        
        '''<remarks/>
        Public Property Edition() As iEdition
            Get
                Return Me.editionField
            End Get
            Set
                Me.editionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Lockbox() As Boolean
            Get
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
                Return Me.expiredateField
            End Get
            Set
                Me.expiredateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UnlockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results from the completed call: the Info at index 0 and the out string at index 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Info
            Get
                ' Throws if the call failed or was cancelled, so reading Result after a failure
                ' raises an error instead of returning Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Info)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Exception() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' This is the out value the service returned; transport errors surface through
                ' RaiseExceptionIfNecessary instead.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UnlockCompletedEventHandler(ByVal sender As Object, ByVal e As UnlockCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.lorvivik.com")>  _
    Public Enum iEdition
        
        '''<remarks/>
        INVALID
        
        '''<remarks/>
        EXPRESS
        
        '''<remarks/>
        STANDARD
        
        '''<remarks/>
        UNLIMITED
        
        '''<remarks/>
        ENTERPRISE
        
        '''<remarks/>
        DEMONSTRATION
        
        '''<remarks/>
        BETA
        
        '''<remarks/>
        INVALIDCODE
        
        '''<remarks/>
        INVALIDDATEORSN
    End Enum
    
End Namespace
