' Stand-in for the SiloFunctions web services (Maestro and Reporting), not the real back end: a plain SOAP 1.1
' service on HttpListener whose every reply is computed from the request it answers. String operations echo
' their parameters, Integer and Double operations sum them, Boolean operations tell whether every parameter has
' a value. Licence calls are always refused and purchases always unpaid.
Public Class StandIn

    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Tempuri As XNamespace = "http://tempuri.org/"
    Private Shared ReadOnly Xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
    Private Shared ReadOnly Paths As String() = {"/service/SiloFunctions.asmx", "/Reporting/SiloFunctions.asmx"}

    ' The operations whose result is not text; every other operation answers its echo text.
    Private Shared ReadOnly Results As New Dictionary(Of String, String) From {
        {"MyJobcards", "Integer"}, {"LogActivity", "Integer"}, {"SnitchLive", "Integer"}, {"CheckMessages", "Integer"},
        {"AppState", "Integer"}, {"CheckAlarms", "Integer"}, {"CheckActiveAlarms", "Integer"},
        {"idem", "Double"}, {"AssetManage", "Double"}, {"VerifyMembership", "Double"}, {"AssetIssue", "Double"},
        {"IdentifyHost", "Double"}, {"CurrentLongitude", "Double"}, {"CurrentLatitude", "Double"}, {"ClosestSiteEx", "Double"},
        {"RegisterEvent", "Boolean"}, {"HostPosition", "Boolean"}, {"CalculateRoute", "Boolean"}, {"Panic", "Boolean"},
        {"Diligence", "Boolean"},
        {"SetCommand", "Object"}, {"ExecuteAlgorithm", "Object"},
        {"OpenFile", "Byte()"}, {"DownloadImage", "Byte()"},
        {"CheckPlateAsync", "TaskOfString"},
        {"ManageMembership", "None"}, {"RomeoStatus", "None"}, {"AckNotice", "None"}, {"AckAlarm", "None"}}

    ' Licence and purchase: these always answer a fault, whatever the request holds.
    Private Shared ReadOnly Refusals As New Dictionary(Of String, String) From {
        {"License", "Licence refused"}, {"CheckLicense", "Licence refused"}, {"HandheldLicense", "Licence refused"},
        {"AndroidLicense", "Licence refused"}, {"SiloBuy", "Unpaid: no purchase was made"}}

    Public ReadOnly Listener As New HttpListener()

    Public Sub New(ByVal port As Integer)
        Listener.Prefixes.Add("http://localhost:" & port & "/")
    End Sub

    Public Sub Start()
        Listener.Start()
        Dim accepting As New Thread(AddressOf Accept) With {.IsBackground = True}
        accepting.Start()
    End Sub

    Private Sub Accept()
        While Listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = Listener.GetContext()
            Catch ex As Exception When Not Listener.IsListening
                Return
            End Try
            ThreadPool.QueueUserWorkItem(Sub(state) Serve(context))
        End While
    End Sub

    Private Sub Serve(ByVal context As HttpListenerContext)
        Try
            Dim path As String = context.Request.Url.AbsolutePath
            Dim operation As String = "-"
            Dim status As Integer = 404
            Dim reply As String = Nothing
            If context.Request.HttpMethod = "POST" AndAlso Paths.Contains(path) Then
                Using reader As New IO.StreamReader(context.Request.InputStream, Text.Encoding.UTF8)
                    reply = Answer(reader.ReadToEnd(), operation, status)
                End Using
            End If
            Console.WriteLine("{0} {1}", path, operation)
            context.Response.StatusCode = status
            If reply IsNot Nothing Then
                Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(reply)
                context.Response.ContentType = "text/xml; charset=utf-8"
                context.Response.ContentLength64 = bytes.Length
                context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            End If
            context.Response.Close()
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is HttpListenerException
            context.Response.Abort()
        End Try
    End Sub

    Public Shared Function Answer(ByVal request As String, ByRef operation As String, ByRef status As Integer) As String
        Dim invocation As XElement = Nothing
        Try
            Dim root As XElement = XDocument.Parse(request).Root
            If root.Name = Soap + "Envelope" Then invocation = root.Element(Soap + "Body")?.Elements().FirstOrDefault()
        Catch ex As Xml.XmlException
        End Try
        If invocation Is Nothing Then
            status = 500
            Return Envelope(Fault("Client", "The request is not a SOAP envelope with an operation element"))
        End If
        operation = invocation.Name.LocalName
        If Refusals.ContainsKey(operation) Then
            status = 500
            Return Envelope(Fault("Server", Refusals(operation)))
        End If

        Dim values As List(Of KeyValuePair(Of String, String)) = invocation.Elements().Select(Function(parameter) New KeyValuePair(Of String, String)(
            parameter.Name.LocalName, If(parameter.HasElements, String.Join(",", parameter.Elements().Select(Function(item) item.Value)), parameter.Value))).ToList()
        Dim echo As String = operation & String.Concat(values.Select(Function(value) " " & value.Key & "=" & value.Value))
        Dim sum As Double = values.Sum(Function(value) Number(value.Value))
        Dim result As XName = Tempuri + (operation & "Result")
        Dim response As New XElement(Tempuri + (operation & "Response"))
        Dim kind As String = Nothing
        Results.TryGetValue(operation, kind)
        Select Case kind
            Case "Integer"
                If Not (Fix(sum) >= Integer.MinValue AndAlso Fix(sum) <= Integer.MaxValue) Then
                    status = 500
                    Return Envelope(Fault("Client", "The sum of the parameters is outside the range of an Integer result"))
                End If
                response.Add(New XElement(result, CInt(Fix(sum))))
            Case "Double"
                response.Add(New XElement(result, sum))
            Case "Boolean"
                response.Add(New XElement(result, values.All(Function(value) value.Value <> "")))
            Case "Object"
                response.Add(New XElement(result, New XAttribute(XNamespace.Xmlns + "xsd", "http://www.w3.org/2001/XMLSchema"),
                                          New XAttribute(Xsi + "type", "xsd:string"), echo))
            Case "Byte()"
                response.Add(New XElement(result, Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(echo))))
                If operation = "OpenFile" Then response.Add(New XElement(Tempuri + "Exception", echo))
            Case "TaskOfString"
                response.Add(New XElement(result))
            Case Else
                response.Add(New XElement(result, echo))
        End Select
        status = 200
        Return Envelope(response)
    End Function

    Private Shared Function Number(ByVal text As String) As Double
        Dim value As Double
        Return If(Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, value), value, text.Length)
    End Function

    Private Shared Function Fault(ByVal code As String, ByVal text As String) As XElement
        Return New XElement(Soap + "Fault", New XElement("faultcode", "soap:" & code), New XElement("faultstring", text), New XElement("detail"))
    End Function

    Private Shared Function Envelope(ByVal content As XElement) As String
        Return New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName),
                            New XAttribute(XNamespace.Xmlns + "xsi", Xsi.NamespaceName),
                            New XElement(Soap + "Body", content)).ToString(SaveOptions.DisableFormatting)
    End Function
End Class

Module Program
    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8080)
        Dim service As New StandIn(port)
        service.Start()
        Console.WriteLine("Stand-in for the SiloFunctions services (not the real back end), on http://localhost:{0}/", port)
        Console.WriteLine("Replies are computed from each request: echo text, sums and flags; licences refused, purchases unpaid.")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
