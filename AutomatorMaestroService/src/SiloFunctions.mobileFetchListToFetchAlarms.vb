' Lets the program call a remote SOAP web service, one operation at a time, either blocking the
' caller or in the background. Each blocking method packs its arguments into an object array,
' passes it with the operation name to the base class's Invoke, and casts the first returned
' element to its declared result type. The Async overloads start the same request through
' InvokeAsync, creating a per-operation callback delegate on first use and reusing it afterwards.
' That callback later converts the base class's InvokeCompletedEventArgs into the operation's own
' completed event. RomeoStatus, AckNotice and AckAlarm return nothing and report completion with a
' plain AsyncCompletedEventArgs.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class SiloFunctions
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The attribute makes the base class send a document-literal request with the parameters
    ''' wrapped in one element named after the method, in the given namespace, and with the given
    ''' action string. All operations below use the same binding settings and differ only in action
    ''' and method name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mobileFetchList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mobileFetchList(ByVal IDUser As Double, ByVal Password As String, ByVal SQL As String, ByVal FieldName As String) As String
        ' Invoke looks up this method's metadata by the name string, so the string must equal the
        ' function name. It serializes the array by position against the declared parameters, so
        ' the order IDUser, Password, SQL, FieldName must match the signature. A SOAP fault from
        ' the server surfaces here as an exception thrown by Invoke.
        Dim results() As Object = Me.Invoke("mobileFetchList", New Object() {IDUser, Password, SQL, FieldName})
        ' Element 0 of results is the return value; any out or ByRef values would follow it. This
        ' method has none of those, so only element 0 is read and converted to String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short form for callers that do not need to tell concurrent requests apart. It supplies
    ''' Nothing as userState, so the completed event cannot identify which call finished.
    ''' </summary>
    Public Overloads Sub mobileFetchListAsync(ByVal IDUser As Double, ByVal Password As String, ByVal SQL As String, ByVal FieldName As String)
        Me.mobileFetchListAsync(IDUser, Password, SQL, FieldName, Nothing)
    End Sub
    
    Public Overloads Sub mobileFetchListAsync(ByVal IDUser As Double, ByVal Password As String, ByVal SQL As String, ByVal FieldName As String, ByVal userState As Object)
        ' The callback delegate is built on the first asynchronous call and kept in the field, so
        ' every later mobileFetchList request shares the same delegate instead of allocating a new
        ' one.
        If (Me.mobileFetchListOperationCompleted Is Nothing) Then
            Me.mobileFetchListOperationCompleted = AddressOf Me.OnmobileFetchListOperationCompleted
        End If
        ' InvokeAsync returns at once. The reply, an error or a cancellation reaches the callback
        ' later through the synchronization context captured when the call started, such as the UI
        ' thread of a forms application. userState travels unchanged to the completed event and is
        ' the key the base class's CancelAsync uses to find this call.
        Me.InvokeAsync("mobileFetchList", New Object() {IDUser, Password, SQL, FieldName}, Me.mobileFetchListOperationCompleted, userState)
    End Sub
    
    Private Sub OnmobileFetchListOperationCompleted(ByVal arg As Object)
        ' mobileFetchListCompletedEvent is the hidden field Visual Basic creates behind the
        ' mobileFetchListCompleted event, and it is Nothing while no handler is attached. With no
        ' handler, the outcome, including any server error, is silently dropped.
        If (Not (Me.mobileFetchListCompletedEvent) Is Nothing) Then
            ' arg is typed Object because the callback has the SendOrPostCallback shape, so it is
            ' cast back to the args type the base class hands over.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across unchanged. When Error is
            ' set, the results array carries no usable reply.
            RaiseEvent mobileFetchListCompleted(Me, New mobileFetchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' IdentifyHost sends a single string and expects a numeric reply, which the serializer reads
    ''' as a Double.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IdentifyHost", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IdentifyHost(ByVal Ref As String) As Double
        ' The one-element array holds Ref; its position and the name string must stay in step with
        ' the declaration.
        Dim results() As Object = Me.Invoke("IdentifyHost", New Object() {Ref})
        ' Element 0 is a boxed Double, so CType unboxes it directly without parsing text.
        Return CType(results(0),Double)
    End Function
    
    Public Overloads Sub IdentifyHostAsync(ByVal Ref As String)
        Me.IdentifyHostAsync(Ref, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same pattern as the other operations: the delegate field is filled once, and each request
    ''' carries its own userState.
    ''' </summary>
    Public Overloads Sub IdentifyHostAsync(ByVal Ref As String, ByVal userState As Object)
        If (Me.IdentifyHostOperationCompleted Is Nothing) Then
            Me.IdentifyHostOperationCompleted = AddressOf Me.OnIdentifyHostOperationCompleted
        End If
        Me.InvokeAsync("IdentifyHost", New Object() {Ref}, Me.IdentifyHostOperationCompleted, userState)
    End Sub
    
    Private Sub OnIdentifyHostOperationCompleted(ByVal arg As Object)
        If (Not (Me.IdentifyHostCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' IdentifyHostCompletedEventArgs receives the raw results array, so the handler reads
            ' the Double reply through it rather than through this method.
            RaiseEvent IdentifyHostCompleted(Me, New IdentifyHostCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Data is marked base64Binary, so the byte array travels as base64 text inside its XML
    ''' element. n bytes become 4 × ceil(n / 3) characters; for example, 3000 bytes become 4000
    ''' characters, so the request grows by about a third.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DropFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DropFile(ByVal Title As String, ByVal IDDocumentType As Double, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String, ByVal IDUser As Double) As String
        ' The five values go in declared order: Title, IDDocumentType, Data, Extension, IDUser.
        ' Swapping the two Double values would still serialize but would send each value under the
        ' other's element.
        Dim results() As Object = Me.Invoke("DropFile", New Object() {Title, IDDocumentType, Data, Extension, IDUser})
        ' The server's string reply is returned as received, with no checking or parsing here.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DropFileAsync(ByVal Title As String, ByVal IDDocumentType As Double, ByVal Data() As Byte, ByVal Extension As String, ByVal IDUser As Double)
        ' Forwards every argument to the six-parameter overload, adding Nothing as userState.
        Me.DropFileAsync(Title, IDDocumentType, Data, Extension, IDUser, Nothing)
    End Sub
    
    Public Overloads Sub DropFileAsync(ByVal Title As String, ByVal IDDocumentType As Double, ByVal Data() As Byte, ByVal Extension As String, ByVal IDUser As Double, ByVal userState As Object)
        If (Me.DropFileOperationCompleted Is Nothing) Then
            Me.DropFileOperationCompleted = AddressOf Me.OnDropFileOperationCompleted
        End If
        ' The same Data reference is handed to InvokeAsync. The array is encoded later, when the
        ' request is written, so the caller should not change it while the call is pending.
        Me.InvokeAsync("DropFile", New Object() {Title, IDDocumentType, Data, Extension, IDUser}, Me.DropFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnDropFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.DropFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DropFileCompleted(Me, New DropFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A two-part wrapped request: GUID as text and Data as base64. Unlike IssuePicture, no
    ''' extension is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SavePicture", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SavePicture(ByVal GUID As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte) As String
        ' The array order GUID, Data mirrors the signature, and the base64 attribute on Data
        ' applies by that position.
        Dim results() As Object = Me.Invoke("SavePicture", New Object() {GUID, Data})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SavePictureAsync(ByVal GUID As String, ByVal Data() As Byte)
        Me.SavePictureAsync(GUID, Data, Nothing)
    End Sub
    
    Public Overloads Sub SavePictureAsync(ByVal GUID As String, ByVal Data() As Byte, ByVal userState As Object)
        If (Me.SavePictureOperationCompleted Is Nothing) Then
            Me.SavePictureOperationCompleted = AddressOf Me.OnSavePictureOperationCompleted
        End If
        ' The asynchronous form needs the same argument order as the blocking one, because both
        ' reach the same method metadata through the name string.
        Me.InvokeAsync("SavePicture", New Object() {GUID, Data}, Me.SavePictureOperationCompleted, userState)
    End Sub
    
    Private Sub OnSavePictureOperationCompleted(ByVal arg As Object)
        If (Not (Me.SavePictureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SavePictureCompleted(Me, New SavePictureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' IdentifyHost is declared here with IDPhoto as a String, while SaveImage and DownloadImage
    ''' declare IDPhoto as a Double, so callers moving an ID between these operations must convert
    ''' it themselves.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IssuePicture", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IssuePicture(ByVal IDPhoto As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Ext As String) As String
        ' Three values: the photo ID text, the base64 bytes and the extension text, in declared
        ' order.
        Dim results() As Object = Me.Invoke("IssuePicture", New Object() {IDPhoto, Data, Ext})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub IssuePictureAsync(ByVal IDPhoto As String, ByVal Data() As Byte, ByVal Ext As String)
        Me.IssuePictureAsync(IDPhoto, Data, Ext, Nothing)
    End Sub
    
    Public Overloads Sub IssuePictureAsync(ByVal IDPhoto As String, ByVal Data() As Byte, ByVal Ext As String, ByVal userState As Object)
        If (Me.IssuePictureOperationCompleted Is Nothing) Then
            Me.IssuePictureOperationCompleted = AddressOf Me.OnIssuePictureOperationCompleted
        End If
        Me.InvokeAsync("IssuePicture", New Object() {IDPhoto, Data, Ext}, Me.IssuePictureOperationCompleted, userState)
    End Sub
    
    Private Sub OnIssuePictureOperationCompleted(ByVal arg As Object)
        If (Not (Me.IssuePictureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IssuePictureCompleted(Me, New IssuePictureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The VB parameter is called Position1, but its XmlElementAttribute keeps the element name
    ''' Position on the wire. Renaming the parameter therefore leaves the request unchanged, while
    ''' editing the attribute's name would change it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DropAssetFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DropAssetFile(ByVal Title As String, ByVal IDAsset As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String, <System.Xml.Serialization.XmlElementAttribute("Position")> ByVal Position1 As Integer) As String
        ' Position1 is boxed as an Integer in fifth place, matching its position in the
        ' declaration; the serializer writes it under the element name Position.
        Dim results() As Object = Me.Invoke("DropAssetFile", New Object() {Title, IDAsset, Data, Extension, Position1})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DropAssetFileAsync(ByVal Title As String, ByVal IDAsset As String, ByVal Data() As Byte, ByVal Extension As String, ByVal Position1 As Integer)
        Me.DropAssetFileAsync(Title, IDAsset, Data, Extension, Position1, Nothing)
    End Sub
    
    Public Overloads Sub DropAssetFileAsync(ByVal Title As String, ByVal IDAsset As String, ByVal Data() As Byte, ByVal Extension As String, ByVal Position1 As Integer, ByVal userState As Object)
        If (Me.DropAssetFileOperationCompleted Is Nothing) Then
            Me.DropAssetFileOperationCompleted = AddressOf Me.OnDropAssetFileOperationCompleted
        End If
        ' Title, IDAsset, Data, Extension and Position1 keep the same positions here as in the
        ' blocking call.
        Me.InvokeAsync("DropAssetFile", New Object() {Title, IDAsset, Data, Extension, Position1}, Me.DropAssetFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnDropAssetFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.DropAssetFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DropAssetFileCompleted(Me, New DropAssetFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' mobileExecuteCommand takes SQL before Password, the reverse of mobileFetchList, which takes
    ''' Password before SQL, so arguments cannot be copied between the two calls in the same order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mobileExecuteCommand", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mobileExecuteCommand(ByVal SQL As String, ByVal Password As String) As String
        ' Both strings are sent as given; any validation happens on the server, not in this
        ' method.
        Dim results() As Object = Me.Invoke("mobileExecuteCommand", New Object() {SQL, Password})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub mobileExecuteCommandAsync(ByVal SQL As String, ByVal Password As String)
        Me.mobileExecuteCommandAsync(SQL, Password, Nothing)
    End Sub
    
    Public Overloads Sub mobileExecuteCommandAsync(ByVal SQL As String, ByVal Password As String, ByVal userState As Object)
        If (Me.mobileExecuteCommandOperationCompleted Is Nothing) Then
            Me.mobileExecuteCommandOperationCompleted = AddressOf Me.OnmobileExecuteCommandOperationCompleted
        End If
        ' The pending request is tracked by the base class until the callback runs, so CancelAsync
        ' called with the same userState can stop it.
        Me.InvokeAsync("mobileExecuteCommand", New Object() {SQL, Password}, Me.mobileExecuteCommandOperationCompleted, userState)
    End Sub
    
    Private Sub OnmobileExecuteCommandOperationCompleted(ByVal arg As Object)
        If (Not (Me.mobileExecuteCommandCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent mobileExecuteCommandCompleted(Me, New mobileExecuteCommandCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only identifiers and names are sent, with no bytes. The string reply is returned unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveImage(ByVal IDPhoto As Double, ByVal IDDocument As Double, ByVal Title As String, ByVal Extension As String) As String
        ' Two Doubles followed by two Strings, in declaration order; the element names come from
        ' the parameter names.
        Dim results() As Object = Me.Invoke("SaveImage", New Object() {IDPhoto, IDDocument, Title, Extension})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SaveImageAsync(ByVal IDPhoto As Double, ByVal IDDocument As Double, ByVal Title As String, ByVal Extension As String)
        Me.SaveImageAsync(IDPhoto, IDDocument, Title, Extension, Nothing)
    End Sub
    
    Public Overloads Sub SaveImageAsync(ByVal IDPhoto As Double, ByVal IDDocument As Double, ByVal Title As String, ByVal Extension As String, ByVal userState As Object)
        If (Me.SaveImageOperationCompleted Is Nothing) Then
            Me.SaveImageOperationCompleted = AddressOf Me.OnSaveImageOperationCompleted
        End If
        Me.InvokeAsync("SaveImage", New Object() {IDPhoto, IDDocument, Title, Extension}, Me.SaveImageOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveImageOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveImageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveImageCompleted(Me, New SaveImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The return value carries the base64Binary attribute, so the reply text is decoded back into
    ''' bytes. For example, 4000 base64 characters decode to at most 3000 bytes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DownloadImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DownloadImage(ByVal IDPhoto As Double, ByVal Extension As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        Dim results() As Object = Me.Invoke("DownloadImage", New Object() {IDPhoto, Extension})
        ' Element 0 already holds the decoded byte array, and CType only casts the reference to
        ' Byte().
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub DownloadImageAsync(ByVal IDPhoto As Double, ByVal Extension As String)
        Me.DownloadImageAsync(IDPhoto, Extension, Nothing)
    End Sub
    
    Public Overloads Sub DownloadImageAsync(ByVal IDPhoto As Double, ByVal Extension As String, ByVal userState As Object)
        If (Me.DownloadImageOperationCompleted Is Nothing) Then
            Me.DownloadImageOperationCompleted = AddressOf Me.OnDownloadImageOperationCompleted
        End If
        Me.InvokeAsync("DownloadImage", New Object() {IDPhoto, Extension}, Me.DownloadImageOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownloadImageOperationCompleted(ByVal arg As Object)
        If (Not (Me.DownloadImageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' DownloadImageCompletedEventArgs receives the same results array, so an asynchronous
            ' caller gets the decoded bytes through that object.
            RaiseEvent DownloadImageCompleted(Me, New DownloadImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' CheckMessages, AppState, CheckAlarms and CheckActiveAlarms share one shape: one HostName in
    ''' and one Integer out. Only the name string and action tell them apart, so copying one and
    ''' forgetting to change either would call the wrong operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckMessages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckMessages(ByVal HostName As String) As Integer
        Dim results() As Object = Me.Invoke("CheckMessages", New Object() {HostName})
        ' The reply is unboxed as a 32-bit Integer; this method gives that number no meaning of
        ' its own.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub CheckMessagesAsync(ByVal HostName As String)
        Me.CheckMessagesAsync(HostName, Nothing)
    End Sub
    
    Public Overloads Sub CheckMessagesAsync(ByVal HostName As String, ByVal userState As Object)
        If (Me.CheckMessagesOperationCompleted Is Nothing) Then
            Me.CheckMessagesOperationCompleted = AddressOf Me.OnCheckMessagesOperationCompleted
        End If
        ' HostName is the only payload, sent under the element name HostName.
        Me.InvokeAsync("CheckMessages", New Object() {HostName}, Me.CheckMessagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckMessagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckMessagesCompleted(Me, New CheckMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AppState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AppState(ByVal HostName As String) As Integer
        Dim results() As Object = Me.Invoke("AppState", New Object() {HostName})
        ' The Integer is returned as sent, with no range check here.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub AppStateAsync(ByVal HostName As String)
        Me.AppStateAsync(HostName, Nothing)
    End Sub
    
    Public Overloads Sub AppStateAsync(ByVal HostName As String, ByVal userState As Object)
        If (Me.AppStateOperationCompleted Is Nothing) Then
            Me.AppStateOperationCompleted = AddressOf Me.OnAppStateOperationCompleted
        End If
        ' Each AppStateAsync call starts its own request. Calls with Nothing as userState can run
        ' side by side but cannot be told apart in the event.
        Me.InvokeAsync("AppState", New Object() {HostName}, Me.AppStateOperationCompleted, userState)
    End Sub
    
    Private Sub OnAppStateOperationCompleted(ByVal arg As Object)
        If (Not (Me.AppStateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AppStateCompleted(Me, New AppStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckAlarms", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckAlarms(ByVal HostName As String) As Integer
        Dim results() As Object = Me.Invoke("CheckAlarms", New Object() {HostName})
        ' The Integer reply is returned unchanged.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub CheckAlarmsAsync(ByVal HostName As String)
        Me.CheckAlarmsAsync(HostName, Nothing)
    End Sub
    
    Public Overloads Sub CheckAlarmsAsync(ByVal HostName As String, ByVal userState As Object)
        If (Me.CheckAlarmsOperationCompleted Is Nothing) Then
            Me.CheckAlarmsOperationCompleted = AddressOf Me.OnCheckAlarmsOperationCompleted
        End If
        ' The shared delegate field means changing OnCheckAlarmsOperationCompleted affects every
        ' pending CheckAlarms request, not just future ones.
        Me.InvokeAsync("CheckAlarms", New Object() {HostName}, Me.CheckAlarmsOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckAlarmsOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckAlarmsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckAlarmsCompleted(Me, New CheckAlarmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckActiveAlarms", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckActiveAlarms(ByVal HostName As String) As Integer
        Dim results() As Object = Me.Invoke("CheckActiveAlarms", New Object() {HostName})
        ' Same unboxing as CheckAlarms; the two differ only in the operation and action invoked.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub CheckActiveAlarmsAsync(ByVal HostName As String)
        Me.CheckActiveAlarmsAsync(HostName, Nothing)
    End Sub
    
    Public Overloads Sub CheckActiveAlarmsAsync(ByVal HostName As String, ByVal userState As Object)
        If (Me.CheckActiveAlarmsOperationCompleted Is Nothing) Then
            Me.CheckActiveAlarmsOperationCompleted = AddressOf Me.OnCheckActiveAlarmsOperationCompleted
        End If
        Me.InvokeAsync("CheckActiveAlarms", New Object() {HostName}, Me.CheckActiveAlarmsOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckActiveAlarmsOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckActiveAlarmsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckActiveAlarmsCompleted(Me, New CheckActiveAlarmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two strings go out, HostName then IDSignal, and one string comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RomeoCoords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RomeoCoords(ByVal HostName As String, ByVal IDSignal As String) As String
        ' The argument order HostName, IDSignal matches RomeoStatus's first two parameters, so
        ' both calls can share the same pair of values.
        Dim results() As Object = Me.Invoke("RomeoCoords", New Object() {HostName, IDSignal})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub RomeoCoordsAsync(ByVal HostName As String, ByVal IDSignal As String)
        Me.RomeoCoordsAsync(HostName, IDSignal, Nothing)
    End Sub
    
    Public Overloads Sub RomeoCoordsAsync(ByVal HostName As String, ByVal IDSignal As String, ByVal userState As Object)
        If (Me.RomeoCoordsOperationCompleted Is Nothing) Then
            Me.RomeoCoordsOperationCompleted = AddressOf Me.OnRomeoCoordsOperationCompleted
        End If
        Me.InvokeAsync("RomeoCoords", New Object() {HostName, IDSignal}, Me.RomeoCoordsOperationCompleted, userState)
    End Sub
    
    Private Sub OnRomeoCoordsOperationCompleted(ByVal arg As Object)
        If (Not (Me.RomeoCoordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RomeoCoordsCompleted(Me, New RomeoCoordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' RomeoStatus is declared as a Sub, so the operation returns no value to the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RomeoStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub RomeoStatus(ByVal HostName As String, ByVal IDSignal As String, ByVal Status As String)
        ' Invoke's returned array is ignored here. Success is shown only by Invoke returning
        ' without throwing, and a server fault still raises an exception.
        Me.Invoke("RomeoStatus", New Object() {HostName, IDSignal, Status})
    End Sub
    
    Public Overloads Sub RomeoStatusAsync(ByVal HostName As String, ByVal IDSignal As String, ByVal Status As String)
        Me.RomeoStatusAsync(HostName, IDSignal, Status, Nothing)
    End Sub
    
    Public Overloads Sub RomeoStatusAsync(ByVal HostName As String, ByVal IDSignal As String, ByVal Status As String, ByVal userState As Object)
        If (Me.RomeoStatusOperationCompleted Is Nothing) Then
            Me.RomeoStatusOperationCompleted = AddressOf Me.OnRomeoStatusOperationCompleted
        End If
        Me.InvokeAsync("RomeoStatus", New Object() {HostName, IDSignal, Status}, Me.RomeoStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnRomeoStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.RomeoStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no result to carry, the plain AsyncCompletedEventArgs is raised, holding only
            ' the error, the cancel flag and userState.
            RaiseEvent RomeoStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A one-way-looking acknowledgement that is still request and response: Invoke waits for the
    ''' server's reply before returning.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AckNotice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub AckNotice(ByVal IDNotice As String)
        ' IDNotice is the only element sent.
        Me.Invoke("AckNotice", New Object() {IDNotice})
    End Sub
    
    Public Overloads Sub AckNoticeAsync(ByVal IDNotice As String)
        Me.AckNoticeAsync(IDNotice, Nothing)
    End Sub
    
    Public Overloads Sub AckNoticeAsync(ByVal IDNotice As String, ByVal userState As Object)
        If (Me.AckNoticeOperationCompleted Is Nothing) Then
            Me.AckNoticeOperationCompleted = AddressOf Me.OnAckNoticeOperationCompleted
        End If
        Me.InvokeAsync("AckNotice", New Object() {IDNotice}, Me.AckNoticeOperationCompleted, userState)
    End Sub
    
    Private Sub OnAckNoticeOperationCompleted(ByVal arg As Object)
        If (Not (Me.AckNoticeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must check the Error property themselves, because a failed acknowledgement
            ' reaches them as an ordinary completion.
            RaiseEvent AckNoticeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' AckAlarm sends an IDSignal string, the same kind of value RomeoCoords and RomeoStatus take.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AckAlarm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub AckAlarm(ByVal IDSignal As String)
        ' Like AckNotice, this blocks until the server answers and ignores the reply.
        Me.Invoke("AckAlarm", New Object() {IDSignal})
    End Sub
    
    Public Overloads Sub AckAlarmAsync(ByVal IDSignal As String)
        Me.AckAlarmAsync(IDSignal, Nothing)
    End Sub
    
    Public Overloads Sub AckAlarmAsync(ByVal IDSignal As String, ByVal userState As Object)
        If (Me.AckAlarmOperationCompleted Is Nothing) Then
            Me.AckAlarmOperationCompleted = AddressOf Me.OnAckAlarmOperationCompleted
        End If
        Me.InvokeAsync("AckAlarm", New Object() {IDSignal}, Me.AckAlarmOperationCompleted, userState)
    End Sub
    
    Private Sub OnAckAlarmOperationCompleted(ByVal arg As Object)
        If (Not (Me.AckAlarmCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This is the same result-free completion as RomeoStatus and AckNotice, raised only
            ' when a handler is attached.
            RaiseEvent AckAlarmCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' FetchAlarms sends a HostName, as CheckAlarms does, but gets a string back instead of an
    ''' Integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FetchAlarms", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FetchAlarms(ByVal HostName As String) As String
        ' HostName is the sole argument, in the first position.
        Dim results() As Object = Me.Invoke("FetchAlarms", New Object() {HostName})
        ' The string reply is returned as received.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub FetchAlarmsAsync(ByVal HostName As String)
        ' Passes Nothing as userState, so a caller cannot later pick this request out for
        ' CancelAsync.
        Me.FetchAlarmsAsync(HostName, Nothing)
    End Sub
    
End Class
