' Turns remote SOAP operations over HTTP into ordinary .NET calls, each in three forms: a blocking
' method, two asynchronous overloads, and a private completion callback that raises a typed
' Completed event. A blocking method packs its arguments, in declared order, into an object array
' for Invoke and casts element zero of the reply back to its declared return type. An asynchronous
' call creates that operation's callback delegate the first time it is needed and keeps it in a
' field for later calls. The base class then runs the callback when the reply arrives, and the
' callback raises the event only if a handler is attached. The only state this code touches is
' those delegate fields and the event handlers, so calls to different operations can be mixed in
' any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class SiloFunctions
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the ExecuteCommandSilo asynchronous call. The base class passes it
    ''' an InvokeCompletedEventArgs, and it copies the results, error, cancelled flag and user state
    ''' into an ExecuteCommandSiloCompletedEventArgs before raising ExecuteCommandSiloCompleted.
    ''' </summary>
    Private Sub OnExecuteCommandSiloOperationCompleted(ByVal arg As Object)
        ' ExecuteCommandSiloCompletedEvent is the delegate behind the event and stays Nothing
        ' until a handler is added. Not binds more loosely than Is, so this reads as Not (x Is
        ' Nothing), and no event arguments are built when nobody is listening.
        If (Not (Me.ExecuteCommandSiloCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object so the method fits the callback delegate signature,
            ' and this cast recovers the concrete arguments. Any other argument type would throw
            ' InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through without being checked, so handlers must test
            ' both before reading any result.
            RaiseEvent ExecuteCommandSiloCompleted(Me, New ExecuteCommandSiloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call to the OpenFile operation. In document-literal wrapped style, the four
    ''' arguments travel as child elements of one wrapper element. Position1 is written under the
    ''' element name Position, and the returned bytes arrive as base64 text that is decoded into
    ''' Byte().
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OpenFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function OpenFile(ByVal FilePath As String, <System.Xml.Serialization.XmlElementAttribute("Position")> ByVal Position1 As Long, ByVal Count As Long, ByRef Exception As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Invoke maps array elements to parameters by position, so this order must match the
        ' declaration. Exception goes out with its current value and comes back as an out value.
        Dim results() As Object = Me.Invoke("OpenFile", New Object() {FilePath, Position1, Count, Exception})
        ' Invoke returns the method's return value first, followed by each ByRef parameter in
        ' order. Index 1 is therefore the Exception string from the reply, and it is written back
        ' to the caller's variable before the bytes are returned.
        Exception = CType(results(1),String)
        ' If the reply omits the return element, the deserialized value is Nothing rather than an
        ' empty array, so callers should test for Nothing before reading Length.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. Its completion event then carries no
    ''' token to tell this call apart from other OpenFile calls still in flight.
    ''' </summary>
    Public Overloads Sub OpenFileAsync(ByVal FilePath As String, ByVal Position1 As Long, ByVal Count As Long, ByVal Exception As String)
        Me.OpenFileAsync(FilePath, Position1, Count, Exception, Nothing)
    End Sub
    
    ''' <summary>
    ''' Exception is taken ByVal here, so the caller's string is never updated. Whatever the server
    ''' returns for it reaches OpenFileCompleted handlers only inside the Results array.
    ''' </summary>
    Public Overloads Sub OpenFileAsync(ByVal FilePath As String, ByVal Position1 As Long, ByVal Count As Long, ByVal Exception As String, ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous OpenFile call and reused by
        ' every later one.
        If (Me.OpenFileOperationCompleted Is Nothing) Then
            Me.OpenFileOperationCompleted = AddressOf Me.OnOpenFileOperationCompleted
        End If
        ' InvokeAsync returns at once, and OnOpenFileOperationCompleted runs when the reply
        ' arrives. The base class posts that callback through the synchronization context captured
        ' here, so a call started on a UI thread completes on that thread. userState is returned
        ' unchanged in the event arguments.
        Me.InvokeAsync("OpenFile", New Object() {FilePath, Position1, Count, Exception}, Me.OpenFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same shape as the other callbacks. The Results array handed to the event arguments holds the
    ''' bytes at index 0 and the returned Exception string at index 1, the same layout the blocking
    ''' OpenFile reads.
    ''' </summary>
    Private Sub OnOpenFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenFileCompleted(Me, New OpenFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that sends three identifiers and returns the server's string reply. The
    ''' identifiers travel as Double, so integers above 2^53 are not kept exactly: 9007199254740993
    ''' would be sent as 9007199254740992.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ManageDocumentVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ManageDocumentVersion(ByVal IDDocument As Double, ByVal IDDoc As Double, ByVal IDUser As Double) As String
        ' IDDocument and IDDoc have the same type, so swapping them compiles without complaint;
        ' only the array order decides which element each value fills.
        Dim results() As Object = Me.Invoke("ManageDocumentVersion", New Object() {IDDocument, IDDoc, IDUser})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, which is enough when only one ManageDocumentVersion call is
    ''' outstanding at a time.
    ''' </summary>
    Public Overloads Sub ManageDocumentVersionAsync(ByVal IDDocument As Double, ByVal IDDoc As Double, ByVal IDUser As Double)
        Me.ManageDocumentVersionAsync(IDDocument, IDDoc, IDUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Keeps its callback in ManageDocumentVersionOperationCompleted, a field separate from the
    ''' other operations' fields, so each operation's replies are routed to its own event.
    ''' </summary>
    Public Overloads Sub ManageDocumentVersionAsync(ByVal IDDocument As Double, ByVal IDDoc As Double, ByVal IDUser As Double, ByVal userState As Object)
        If (Me.ManageDocumentVersionOperationCompleted Is Nothing) Then
            Me.ManageDocumentVersionOperationCompleted = AddressOf Me.OnManageDocumentVersionOperationCompleted
        End If
        Me.InvokeAsync("ManageDocumentVersion", New Object() {IDDocument, IDDoc, IDUser}, Me.ManageDocumentVersionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ManageDocumentVersionCompleted, where index 0 of Results holds the string reply, or
    ''' nothing usable if Error is set.
    ''' </summary>
    Private Sub OnManageDocumentVersionOperationCompleted(ByVal arg As Object)
        If (Not (Me.ManageDocumentVersionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ManageDocumentVersionCompleted(Me, New ManageDocumentVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ExecuteAlgorithm declares an Object return, so the XML serializer picks the runtime type
    ''' from the reply. A typed value arrives as that type, while an untyped element arrives as an
    ''' array of XmlNode, so callers must inspect what they get.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExecuteAlgorithm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ExecuteAlgorithm(ByVal Algorithm As String, ByVal ReportParameters As String) As Object
        Dim results() As Object = Me.Invoke("ExecuteAlgorithm", New Object() {Algorithm, ReportParameters})
        ' CType to Object performs no conversion. The deserialized value, possibly Nothing, is
        ' returned as it is.
        Return CType(results(0),Object)
    End Function
    
    Public Overloads Sub ExecuteAlgorithmAsync(ByVal Algorithm As String, ByVal ReportParameters As String)
        Me.ExecuteAlgorithmAsync(Algorithm, ReportParameters, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both strings are sent as given, so an empty ReportParameters still produces an element,
    ''' while Nothing may be omitted from the request.
    ''' </summary>
    Public Overloads Sub ExecuteAlgorithmAsync(ByVal Algorithm As String, ByVal ReportParameters As String, ByVal userState As Object)
        If (Me.ExecuteAlgorithmOperationCompleted Is Nothing) Then
            Me.ExecuteAlgorithmOperationCompleted = AddressOf Me.OnExecuteAlgorithmOperationCompleted
        End If
        Me.InvokeAsync("ExecuteAlgorithm", New Object() {Algorithm, ReportParameters}, Me.ExecuteAlgorithmOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' ExecuteAlgorithmCompleted handlers face the same untyped result as the blocking call and
    ''' must check its runtime type.
    ''' </summary>
    Private Sub OnExecuteAlgorithmOperationCompleted(ByVal arg As Object)
        If (Not (Me.ExecuteAlgorithmCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ExecuteAlgorithmCompleted(Me, New ExecuteAlgorithmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that uploads Data together with a title, an extension and two identifiers.
    ''' Base64 grows the payload by a third, rounded up to whole four-character groups: 1,000,000
    ''' bytes become 1,333,336 characters in the request body.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateFile(ByVal Title As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String, ByVal IDDoc As Double, ByVal IDUser As Double) As String
        ' The whole Data array goes into this single request, with no chunking here, so large
        ' files cost one long request.
        Dim results() As Object = Me.Invoke("UpdateFile", New Object() {Title, Data, Extension, IDDoc, IDUser})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub UpdateFileAsync(ByVal Title As String, ByVal Data() As Byte, ByVal Extension As String, ByVal IDDoc As Double, ByVal IDUser As Double)
        Me.UpdateFileAsync(Title, Data, Extension, IDDoc, IDUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Data is captured by reference in the argument array, so changing the array's contents before
    ''' the request is written can change what gets sent.
    ''' </summary>
    Public Overloads Sub UpdateFileAsync(ByVal Title As String, ByVal Data() As Byte, ByVal Extension As String, ByVal IDDoc As Double, ByVal IDUser As Double, ByVal userState As Object)
        If (Me.UpdateFileOperationCompleted Is Nothing) Then
            Me.UpdateFileOperationCompleted = AddressOf Me.OnUpdateFileOperationCompleted
        End If
        Me.InvokeAsync("UpdateFile", New Object() {Title, Data, Extension, IDDoc, IDUser}, Me.UpdateFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises UpdateFileCompleted with the string reply at index 0 of Results.
    ''' </summary>
    Private Sub OnUpdateFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateFileCompleted(Me, New UpdateFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that carries no byte content, only two Double identifiers and two strings, and
    ''' returns the server's string reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SavePhoto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SavePhoto(ByVal IDEvent As Double, ByVal IDDocument As Double, ByVal Title As String, ByVal Extension As String) As String
        ' IDEvent comes before IDDocument. Both are Double, so a swapped pair compiles and is sent
        ' to the wrong elements.
        Dim results() As Object = Me.Invoke("SavePhoto", New Object() {IDEvent, IDDocument, Title, Extension})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SavePhotoAsync(ByVal IDEvent As Double, ByVal IDDocument As Double, ByVal Title As String, ByVal Extension As String)
        Me.SavePhotoAsync(IDEvent, IDDocument, Title, Extension, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy creation of the callback delegate, keyed to SavePhotoOperationCompleted.
    ''' </summary>
    Public Overloads Sub SavePhotoAsync(ByVal IDEvent As Double, ByVal IDDocument As Double, ByVal Title As String, ByVal Extension As String, ByVal userState As Object)
        If (Me.SavePhotoOperationCompleted Is Nothing) Then
            Me.SavePhotoOperationCompleted = AddressOf Me.OnSavePhotoOperationCompleted
        End If
        Me.InvokeAsync("SavePhoto", New Object() {IDEvent, IDDocument, Title, Extension}, Me.SavePhotoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SavePhotoCompleted once per finished call, including calls that failed or were
    ''' cancelled.
    ''' </summary>
    Private Sub OnSavePhotoOperationCompleted(ByVal arg As Object)
        If (Not (Me.SavePhotoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SavePhotoCompleted(Me, New SavePhotoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that sends a machine name, a base64 byte payload and an extension, and returns
    ''' the server's string reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveLog(ByVal MachineName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String) As String
        ' Order is MachineName, Data, Extension, which differs from SaveForAnalysis and SaveFile,
        ' where Data sits later in the list.
        Dim results() As Object = Me.Invoke("SaveLog", New Object() {MachineName, Data, Extension})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SaveLogAsync(ByVal MachineName As String, ByVal Data() As Byte, ByVal Extension As String)
        Me.SaveLogAsync(MachineName, Data, Extension, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback stored in SaveLogOperationCompleted is shared by every SaveLogAsync call, and
    ''' userState is what tells their completions apart.
    ''' </summary>
    Public Overloads Sub SaveLogAsync(ByVal MachineName As String, ByVal Data() As Byte, ByVal Extension As String, ByVal userState As Object)
        If (Me.SaveLogOperationCompleted Is Nothing) Then
            Me.SaveLogOperationCompleted = AddressOf Me.OnSaveLogOperationCompleted
        End If
        Me.InvokeAsync("SaveLog", New Object() {MachineName, Data, Extension}, Me.SaveLogOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SaveLogCompleted with the string reply at index 0 of Results.
    ''' </summary>
    Private Sub OnSaveLogOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveLogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveLogCompleted(Me, New SaveLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that sends only Data and Extension. SaveHuntEx below is the same on this side
    ''' except for an extra Reference string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveHunt", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveHunt(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String) As String
        ' Only two elements are sent, so the reply cannot be tied to any identifier from this
        ' request.
        Dim results() As Object = Me.Invoke("SaveHunt", New Object() {Data, Extension})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SaveHuntAsync(ByVal Data() As Byte, ByVal Extension As String)
        Me.SaveHuntAsync(Data, Extension, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callback field SaveHuntOperationCompleted is separate from SaveHuntExOperationCompleted, so
    ''' the two operations raise different events.
    ''' </summary>
    Public Overloads Sub SaveHuntAsync(ByVal Data() As Byte, ByVal Extension As String, ByVal userState As Object)
        If (Me.SaveHuntOperationCompleted Is Nothing) Then
            Me.SaveHuntOperationCompleted = AddressOf Me.OnSaveHuntOperationCompleted
        End If
        Me.InvokeAsync("SaveHunt", New Object() {Data, Extension}, Me.SaveHuntOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SaveHuntCompleted with the string reply at index 0 of Results.
    ''' </summary>
    Private Sub OnSaveHuntOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveHuntCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveHuntCompleted(Me, New SaveHuntCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that adds a Reference string after Data and Extension. The wrapper element is
    ''' named SaveHuntEx, so the server treats it as a distinct operation from SaveHunt.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveHuntEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveHuntEx(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String, ByVal Reference As String) As String
        ' Reference is last in the array, matching its declared position.
        Dim results() As Object = Me.Invoke("SaveHuntEx", New Object() {Data, Extension, Reference})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SaveHuntExAsync(ByVal Data() As Byte, ByVal Extension As String, ByVal Reference As String)
        Me.SaveHuntExAsync(Data, Extension, Reference, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both overloads of SaveHuntExAsync end here, with userState either supplied or Nothing.
    ''' </summary>
    Public Overloads Sub SaveHuntExAsync(ByVal Data() As Byte, ByVal Extension As String, ByVal Reference As String, ByVal userState As Object)
        If (Me.SaveHuntExOperationCompleted Is Nothing) Then
            Me.SaveHuntExOperationCompleted = AddressOf Me.OnSaveHuntExOperationCompleted
        End If
        Me.InvokeAsync("SaveHuntEx", New Object() {Data, Extension, Reference}, Me.SaveHuntExOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SaveHuntExCompleted with the string reply at index 0 of Results.
    ''' </summary>
    Private Sub OnSaveHuntExOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveHuntExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveHuntExCompleted(Me, New SaveHuntExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call whose order is IDEvent, FileName, Data, Extension. FileName and Extension are
    ''' both String, so swapping them compiles and sends each value under the other's element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveForAnalysis", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveForAnalysis(ByVal IDEvent As Double, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String) As String
        ' The array mirrors that order exactly, and the wrapper element names come from the
        ' parameter names.
        Dim results() As Object = Me.Invoke("SaveForAnalysis", New Object() {IDEvent, FileName, Data, Extension})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SaveForAnalysisAsync(ByVal IDEvent As Double, ByVal FileName As String, ByVal Data() As Byte, ByVal Extension As String)
        Me.SaveForAnalysisAsync(IDEvent, FileName, Data, Extension, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callback field SaveForAnalysisOperationCompleted is created once and then reused.
    ''' </summary>
    Public Overloads Sub SaveForAnalysisAsync(ByVal IDEvent As Double, ByVal FileName As String, ByVal Data() As Byte, ByVal Extension As String, ByVal userState As Object)
        If (Me.SaveForAnalysisOperationCompleted Is Nothing) Then
            Me.SaveForAnalysisOperationCompleted = AddressOf Me.OnSaveForAnalysisOperationCompleted
        End If
        Me.InvokeAsync("SaveForAnalysis", New Object() {IDEvent, FileName, Data, Extension}, Me.SaveForAnalysisOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SaveForAnalysisCompleted with the string reply at index 0 of Results.
    ''' </summary>
    Private Sub OnSaveForAnalysisOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveForAnalysisCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveForAnalysisCompleted(Me, New SaveForAnalysisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that sends five values. IDDocumentType and IDUser are both Double and sit on
    ''' either side of Data, so exchanging them compiles silently.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveFile(ByVal Title As String, ByVal IDDocumentType As Double, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String, ByVal IDUser As Double) As String
        ' The array must keep Title, IDDocumentType, Data, Extension, IDUser in this order for the
        ' elements to match the server's parameters.
        Dim results() As Object = Me.Invoke("SaveFile", New Object() {Title, IDDocumentType, Data, Extension, IDUser})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SaveFileAsync(ByVal Title As String, ByVal IDDocumentType As Double, ByVal Data() As Byte, ByVal Extension As String, ByVal IDUser As Double)
        Me.SaveFileAsync(Title, IDDocumentType, Data, Extension, IDUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' The six-argument overload is the only one that reaches InvokeAsync; the five-argument form
    ''' forwards to it.
    ''' </summary>
    Public Overloads Sub SaveFileAsync(ByVal Title As String, ByVal IDDocumentType As Double, ByVal Data() As Byte, ByVal Extension As String, ByVal IDUser As Double, ByVal userState As Object)
        If (Me.SaveFileOperationCompleted Is Nothing) Then
            Me.SaveFileOperationCompleted = AddressOf Me.OnSaveFileOperationCompleted
        End If
        Me.InvokeAsync("SaveFile", New Object() {Title, IDDocumentType, Data, Extension, IDUser}, Me.SaveFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SaveFileCompleted with the string reply at index 0 of Results.
    ''' </summary>
    Private Sub OnSaveFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveFileCompleted(Me, New SaveFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that pairs a single IDDocument with a base64 payload and an extension, and
    ''' returns a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ManageFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ManageFile(ByVal IDDocument As Double, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String) As String
        ' IDDocument is a Double, so an identifier above 2^53 loses precision before it is sent.
        Dim results() As Object = Me.Invoke("ManageFile", New Object() {IDDocument, Data, Extension})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ManageFileAsync(ByVal IDDocument As Double, ByVal Data() As Byte, ByVal Extension As String)
        Me.ManageFileAsync(IDDocument, Data, Extension, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callback field ManageFileOperationCompleted is created on first use.
    ''' </summary>
    Public Overloads Sub ManageFileAsync(ByVal IDDocument As Double, ByVal Data() As Byte, ByVal Extension As String, ByVal userState As Object)
        If (Me.ManageFileOperationCompleted Is Nothing) Then
            Me.ManageFileOperationCompleted = AddressOf Me.OnManageFileOperationCompleted
        End If
        Me.InvokeAsync("ManageFile", New Object() {IDDocument, Data, Extension}, Me.ManageFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ManageFileCompleted with the string reply at index 0 of Results.
    ''' </summary>
    Private Sub OnManageFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.ManageFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ManageFileCompleted(Me, New ManageFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call with the same shape as SaveLog, but a Title string comes first in place of a
    ''' machine name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeployReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeployReport(ByVal Title As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String) As String
        ' Title, Data, Extension in that order; the payload goes as base64 inside one request.
        Dim results() As Object = Me.Invoke("DeployReport", New Object() {Title, Data, Extension})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DeployReportAsync(ByVal Title As String, ByVal Data() As Byte, ByVal Extension As String)
        Me.DeployReportAsync(Title, Data, Extension, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callback field DeployReportOperationCompleted is created on first use and then reused.
    ''' </summary>
    Public Overloads Sub DeployReportAsync(ByVal Title As String, ByVal Data() As Byte, ByVal Extension As String, ByVal userState As Object)
        If (Me.DeployReportOperationCompleted Is Nothing) Then
            Me.DeployReportOperationCompleted = AddressOf Me.OnDeployReportOperationCompleted
        End If
        Me.InvokeAsync("DeployReport", New Object() {Title, Data, Extension}, Me.DeployReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises DeployReportCompleted with the string reply at index 0 of Results.
    ''' </summary>
    Private Sub OnDeployReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeployReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeployReportCompleted(Me, New DeployReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that sends a query string and a password as string elements in the SOAP body.
    ''' The reply comes back as one unparsed string for the caller to interpret.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mobileFetchRecords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mobileFetchRecords(ByVal SQL As String, ByVal Password As String) As String
        ' The two strings are both String, so swapping SQL and Password compiles and sends each
        ' value in the other's element.
        Dim results() As Object = Me.Invoke("mobileFetchRecords", New Object() {SQL, Password})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub mobileFetchRecordsAsync(ByVal SQL As String, ByVal Password As String)
        Me.mobileFetchRecordsAsync(SQL, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callback field mobileFetchRecordsOperationCompleted is created on first use. The operation
    ''' name keeps its lower-case first letter because it must match the remote name exactly.
    ''' </summary>
    Public Overloads Sub mobileFetchRecordsAsync(ByVal SQL As String, ByVal Password As String, ByVal userState As Object)
        If (Me.mobileFetchRecordsOperationCompleted Is Nothing) Then
            Me.mobileFetchRecordsOperationCompleted = AddressOf Me.OnmobileFetchRecordsOperationCompleted
        End If
        Me.InvokeAsync("mobileFetchRecords", New Object() {SQL, Password}, Me.mobileFetchRecordsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises mobileFetchRecordsCompleted with the string reply at index 0 of Results.
    ''' </summary>
    Private Sub OnmobileFetchRecordsOperationCompleted(ByVal arg As Object)
        If (Not (Me.mobileFetchRecordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent mobileFetchRecordsCompleted(Me, New mobileFetchRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that sends a Ref string and a password and returns the server's string reply
    ''' unparsed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mobileFetchAsset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mobileFetchAsset(ByVal Ref As String, ByVal Password As String) As String
        ' Ref comes first, then Password, matching the declared order.
        Dim results() As Object = Me.Invoke("mobileFetchAsset", New Object() {Ref, Password})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub mobileFetchAssetAsync(ByVal Ref As String, ByVal Password As String)
        Me.mobileFetchAssetAsync(Ref, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callback field mobileFetchAssetOperationCompleted is created on first use.
    ''' </summary>
    Public Overloads Sub mobileFetchAssetAsync(ByVal Ref As String, ByVal Password As String, ByVal userState As Object)
        If (Me.mobileFetchAssetOperationCompleted Is Nothing) Then
            Me.mobileFetchAssetOperationCompleted = AddressOf Me.OnmobileFetchAssetOperationCompleted
        End If
        Me.InvokeAsync("mobileFetchAsset", New Object() {Ref, Password}, Me.mobileFetchAssetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises mobileFetchAssetCompleted with the string reply at index 0 of Results.
    ''' </summary>
    Private Sub OnmobileFetchAssetOperationCompleted(ByVal arg As Object)
        If (Not (Me.mobileFetchAssetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent mobileFetchAssetCompleted(Me, New mobileFetchAssetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that takes only the password, so its argument array has a single element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mobileFetchUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mobileFetchUsers(ByVal Password As String) As String
        ' Invoke still returns an array, and index 0 holds the string reply.
        Dim results() As Object = Me.Invoke("mobileFetchUsers", New Object() {Password})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub mobileFetchUsersAsync(ByVal Password As String)
        Me.mobileFetchUsersAsync(Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callback field mobileFetchUsersOperationCompleted is created on first use and then reused.
    ''' </summary>
    Public Overloads Sub mobileFetchUsersAsync(ByVal Password As String, ByVal userState As Object)
        If (Me.mobileFetchUsersOperationCompleted Is Nothing) Then
            Me.mobileFetchUsersOperationCompleted = AddressOf Me.OnmobileFetchUsersOperationCompleted
        End If
        Me.InvokeAsync("mobileFetchUsers", New Object() {Password}, Me.mobileFetchUsersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises mobileFetchUsersCompleted with the string reply at index 0 of Results.
    ''' </summary>
    Private Sub OnmobileFetchUsersOperationCompleted(ByVal arg As Object)
        If (Not (Me.mobileFetchUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent mobileFetchUsersCompleted(Me, New mobileFetchUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that sends Longitude before Latitude, the reverse of the usual latitude-first
    ''' order. Both are Double, so passing them swapped compiles: a point at 51.5 N, 0.12 W must be
    ''' passed as Longitude -0.12 and Latitude 51.5.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HostPosition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function HostPosition(ByVal Ref As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Speed As Double) As Boolean
        ' Speed follows the coordinates. Its unit is whatever the server expects, because nothing
        ' here converts it.
        Dim results() As Object = Me.Invoke("HostPosition", New Object() {Ref, Longitude, Latitude, Speed})
        ' Converting Nothing to Boolean gives False, so a reply without a return element is
        ' indistinguishable from an explicit False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub HostPositionAsync(ByVal Ref As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Speed As Double)
        Me.HostPositionAsync(Ref, Longitude, Latitude, Speed, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callback field HostPositionOperationCompleted is created on first use. Repeated position
    ''' updates should each carry a distinct userState if their completions must be told apart.
    ''' </summary>
    Public Overloads Sub HostPositionAsync(ByVal Ref As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Speed As Double, ByVal userState As Object)
        If (Me.HostPositionOperationCompleted Is Nothing) Then
            Me.HostPositionOperationCompleted = AddressOf Me.OnHostPositionOperationCompleted
        End If
        Me.InvokeAsync("HostPosition", New Object() {Ref, Longitude, Latitude, Speed}, Me.HostPositionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for HostPosition, built the same way as the other callbacks.
    ''' </summary>
    Private Sub OnHostPositionOperationCompleted(ByVal arg As Object)
        If (Not (Me.HostPositionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Index 0 of Results holds the boxed Boolean, and handlers must check Error first
            ' because a failed call carries no usable value there.
            RaiseEvent HostPositionCompleted(Me, New HostPositionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
