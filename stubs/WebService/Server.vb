' Stand-in for the vendor's web service (WebService.asmx), which cannot be had: a small SOAP 1.1
' server (document/literal, wrapped) on this machine, bound to localhost only, for the
' FHWebservice.WebService clients of the updater (001_mupdater, namespace http://www.vendor.example)
' and of BRIDEVIK (003_BRIDEVIK, namespace http://www.lorvivik.com); it answers in the namespace
' of the request. GetUpdateVersion, GetClassicUpdateVersion and UpdateVersion answer from the
' release information given on the command line. Unlock stands in for the licence server and
' always refuses: an Exception text and an Info with Edition INVALID.
'
'   VendorService.exe --version <BRIDEVIK version> [--classic-version <BRIDEVIK 2007/Classic version>]
'                     [--updater-version <Updater.exe version>] [--port <port, default 8731>]

Public Class Server

    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    Public ReadOnly Port As Integer

    ''' <summary>The answer of each update operation, by operation name; a missing one is a fault.</summary>
    Private ReadOnly Release As New Dictionary(Of String, String)

    Private ReadOnly Listener As New HttpListener

    Public Sub New(ByVal port As Integer, ByVal version As String, ByVal classicVersion As String, ByVal updaterVersion As String)
        Me.Port = port
        If version <> "" Then Release("GetUpdateVersion") = version
        If classicVersion <> "" Then Release("GetClassicUpdateVersion") = classicVersion
        If updaterVersion <> "" Then Release("UpdateVersion") = updaterVersion
        Listener.Prefixes.Add("http://localhost:" & port & "/")
    End Sub

    Public ReadOnly Property Url() As String
        Get
            Return "http://localhost:" & Port & "/WebService.asmx"
        End Get
    End Property

    Public Sub Start()
        Listener.Start()
        Dim t As New Threading.Thread(AddressOf Serve)
        t.IsBackground = True
        t.Start()
    End Sub

    Public Sub [Stop]()
        Listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext
            Try
                context = Listener.GetContext()
            Catch ex As Exception
                Exit Do ' closed
            End Try
            Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(context))
        Loop
    End Sub

    ''' <summary>Reads one request envelope, answers the operation its body names.</summary>
    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim status As Integer = 200
        Dim reply As XElement
        Try
            Dim request As XDocument = XDocument.Load(context.Request.InputStream)
            Dim op As XElement = request.Root.Element(Soap + "Body").Elements().First()
            reply = Operation(op)
        Catch ex As Exception
            status = 500
            reply = New XElement(Soap + "Fault",
                New XElement("faultcode", If(TypeOf ex Is MissingMemberException, "soap:Server", "soap:Client")),
                New XElement("faultstring", ex.Message))
        End Try
        Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", reply))
        Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & envelope.ToString(SaveOptions.DisableFormatting))
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    Private Function Operation(ByVal op As XElement) As XElement
        Dim ns As XNamespace = op.Name.Namespace
        Dim name As String = op.Name.LocalName
        Select Case name
            Case "GetUpdateVersion", "GetClassicUpdateVersion", "UpdateVersion"
                If Not Release.ContainsKey(name) Then Throw New MissingMemberException("No release was given to this server for " & name & ".")
                Return New XElement(ns + (name & "Response"), New XElement(ns + (name & "Result"), Release(name)))
            Case "Unlock"
                Dim info As New XElement(ns + "UnlockResult", New XElement(ns + "Edition", "INVALID"))
                For Each flag As String In New String() {"Lockbox", "Workorder", "AP", "MICR", "Tracking", "Reports"}
                    info.Add(New XElement(ns + flag, "false"))
                Next
                info.Add(New XElement(ns + "Expiredate", Xml.XmlConvert.ToString(Date.MinValue, Xml.XmlDateTimeSerializationMode.Unspecified)))
                Return New XElement(ns + "UnlockResponse", info,
                    New XElement(ns + "Exception", "Serial number " & op.Element(ns + "SerialNumber").Value & " cannot be activated: the licence server refuses every request."))
            Case Else
                Throw New InvalidOperationException("Unknown operation " & op.Name.ToString & ".")
        End Select
    End Function

End Class

Public Module Program

    Public Sub Main(ByVal args() As String)
        Dim options As New Dictionary(Of String, String)
        For i As Integer = 0 To args.Length - 2 Step 2
            options(args(i)) = args(i + 1)
        Next
        If Not options.ContainsKey("--version") Then
            Console.Error.WriteLine("usage: VendorService.exe --version <version> [--classic-version <version>] [--updater-version <version>] [--port <port>]")
            Environment.Exit(2)
        End If
        Dim server As New Server(If(options.ContainsKey("--port"), CInt(options("--port")), 8731), options("--version"),
                                 If(options.ContainsKey("--classic-version"), options("--classic-version"), ""),
                                 If(options.ContainsKey("--updater-version"), options("--updater-version"), ""))
        server.Start()
        Console.WriteLine("Vendor web service stand-in at " & server.Url)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
