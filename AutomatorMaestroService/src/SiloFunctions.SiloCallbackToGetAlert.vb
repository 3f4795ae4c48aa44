' Calls a set of remote SOAP operations over HTTP. Each blocking function takes only strings and
' returns one string. Every operation can be reached three ways: a blocking function that sends
' the request through Invoke and unwraps the first result, a short asynchronous overload that
' forwards with a Nothing user state, and a full asynchronous overload that starts InvokeAsync
' with a completion delegate for that operation. When the request finishes, the matching
' On...OperationCompleted handler turns the library's InvokeCompletedEventArgs into an argument
' object for that operation and raises its Completed event. The delegate fields are created on the
' first asynchronous call and then reused for as long as the instance lives.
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
    ''' The action URI and the request and response namespaces must match what the service
    ''' publishes. With the Wrapped parameter style the arguments travel inside one element named
    ''' after the operation, and each parameter name becomes a child element name. Renaming Serial
    ''' or Comments therefore changes the message on the wire, not just the code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiloCallback", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiloCallback(ByVal Serial As String, ByVal Comments As String) As String
        ' Invoke finds the method's SOAP metadata by this string name, serializes the array by
        ' position against the method's parameters, sends the request and blocks until the reply
        ' arrives. A SOAP fault surfaces as a SoapException and a transport failure as a
        ' WebException; neither comes back as a return value.
        Dim results() As Object = Me.Invoke("SiloCallback", New Object() {Serial, Comments})
        ' Element 0 of the result array holds the operation's return value. Any ByRef parameters
        ' would follow it, but none are declared in these signatures. A missing or nil response
        ' value arrives as Nothing, which CType passes through unchanged.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passing Nothing as the user state means a Completed handler cannot tell concurrent
    ''' SiloCallback calls apart by their state.
    ''' </summary>
    Public Overloads Sub SiloCallbackAsync(ByVal Serial As String, ByVal Comments As String)
        Me.SiloCallbackAsync(Serial, Comments, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts SiloCallback without blocking. The reply, error or cancellation is not returned here;
    ''' it is delivered later through OnSiloCallbackOperationCompleted and the SiloCallbackCompleted
    ''' event.
    ''' </summary>
    Public Overloads Sub SiloCallbackAsync(ByVal Serial As String, ByVal Comments As String, ByVal userState As Object)
        ' The SendOrPostCallback is built once and cached in this field, so repeated calls reuse
        ' one delegate instead of allocating a new one each time.
        If (Me.SiloCallbackOperationCompleted Is Nothing) Then
            Me.SiloCallbackOperationCompleted = AddressOf Me.OnSiloCallbackOperationCompleted
        End If
        ' The argument array must keep the same order as the SiloCallback parameters, exactly as
        ' in the blocking call. userState is handed to the completion arguments untouched.
        Me.InvokeAsync("SiloCallback", New Object() {Serial, Comments}, Me.SiloCallbackOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync hands this handler an InvokeCompletedEventArgs typed as a plain Object, which is
    ''' why it is cast below.
    ''' </summary>
    Private Sub OnSiloCallbackOperationCompleted(ByVal arg As Object)
        ' Visual Basic generates a backing field for the SiloCallbackCompleted event, and that
        ' field is Nothing when no handler is subscribed. In that case no event arguments are
        ' built, so a call made without subscribers finishes silently, even if it failed.
        If (Not (Me.SiloCallbackCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through as received. A handler must
            ' therefore check Error and Cancelled before it relies on Results.
            RaiseEvent SiloCallbackCompleted(Me, New SiloCallbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The same binding rules apply as for the other operations: the action URI and namespaces must
    ''' agree with the service contract, and the single parameter name Serial becomes the child
    ''' element name in the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiloServiceRequest", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiloServiceRequest(ByVal Serial As String) As String
        ' Example: SiloServiceRequest("A1") sends one wrapped element carrying Serial with the
        ' text A1 and then waits. The name string must stay identical to the function name,
        ' because Invoke resolves the metadata by that name.
        Dim results() As Object = Me.Invoke("SiloServiceRequest", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SiloServiceRequestAsync(ByVal Serial As String)
        Me.SiloServiceRequestAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState travels with the request and comes back in SiloServiceRequestCompletedEventArgs.
    ''' This lets one handler match several outstanding requests to the code that started them.
    ''' </summary>
    Public Overloads Sub SiloServiceRequestAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.SiloServiceRequestOperationCompleted Is Nothing) Then
            Me.SiloServiceRequestOperationCompleted = AddressOf Me.OnSiloServiceRequestOperationCompleted
        End If
        Me.InvokeAsync("SiloServiceRequest", New Object() {Serial}, Me.SiloServiceRequestOperationCompleted, userState)
    End Sub
    
    Private Sub OnSiloServiceRequestOperationCompleted(ByVal arg As Object)
        ' If a handler is attached only after the request has completed, this check has already
        ' failed and the result is dropped. Subscribe to SiloServiceRequestCompleted before
        ' calling SiloServiceRequestAsync.
        If (Not (Me.SiloServiceRequestCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SiloServiceRequestCompleted(Me, New SiloServiceRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SubAction is serialized as its own element after Serial. Both are plain strings, so any
    ''' structure inside them is opaque to this client and only the service interprets it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiloRoadside", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiloRoadside(ByVal Serial As String, ByVal SubAction As String) As String
        ' Example: SiloRoadside("A1", "x") builds the array {"A1", "x"}. Swapping the two entries
        ' would silently send each value under the other parameter's element name.
        Dim results() As Object = Me.Invoke("SiloRoadside", New Object() {Serial, SubAction})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SiloRoadsideAsync(ByVal Serial As String, ByVal SubAction As String)
        Me.SiloRoadsideAsync(Serial, SubAction, Nothing)
    End Sub
    
    Public Overloads Sub SiloRoadsideAsync(ByVal Serial As String, ByVal SubAction As String, ByVal userState As Object)
        If (Me.SiloRoadsideOperationCompleted Is Nothing) Then
            Me.SiloRoadsideOperationCompleted = AddressOf Me.OnSiloRoadsideOperationCompleted
        End If
        ' The request is queued and this Sub returns at once. Nothing here reports failure; a
        ' failure shows up later only as the Error value of SiloRoadsideCompleted.
        Me.InvokeAsync("SiloRoadside", New Object() {Serial, SubAction}, Me.SiloRoadsideOperationCompleted, userState)
    End Sub
    
    Private Sub OnSiloRoadsideOperationCompleted(ByVal arg As Object)
        If (Not (Me.SiloRoadsideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' InvokeAsync captures the caller's synchronization context and raises this callback
            ' through it. In a UI application the event therefore normally fires on the thread
            ' that started the call.
            RaiseEvent SiloRoadsideCompleted(Me, New SiloRoadsideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' IDStock is sent as a string even if it holds a numeric identifier, so formatting such as
    ''' leading zeros reaches the service exactly as the caller supplied it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiloBuy", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiloBuy(ByVal Serial As String, ByVal IDStock As String) As String
        ' The calling thread is blocked for the whole round trip. The client's Timeout property
        ' bounds the wait; when it runs out, a WebException is thrown instead of a result being
        ' returned.
        Dim results() As Object = Me.Invoke("SiloBuy", New Object() {Serial, IDStock})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SiloBuyAsync(ByVal Serial As String, ByVal IDStock As String)
        Me.SiloBuyAsync(Serial, IDStock, Nothing)
    End Sub
    
    Public Overloads Sub SiloBuyAsync(ByVal Serial As String, ByVal IDStock As String, ByVal userState As Object)
        If (Me.SiloBuyOperationCompleted Is Nothing) Then
            Me.SiloBuyOperationCompleted = AddressOf Me.OnSiloBuyOperationCompleted
        End If
        ' A new argument array is created on every call, so each queued request carries its own
        ' values regardless of later calls on the same instance.
        Me.InvokeAsync("SiloBuy", New Object() {Serial, IDStock}, Me.SiloBuyOperationCompleted, userState)
    End Sub
    
    Private Sub OnSiloBuyOperationCompleted(ByVal arg As Object)
        If (Not (Me.SiloBuyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' SiloBuyCompleted receives the raw completion values. A cancelled or failed purchase
            ' request still raises the event, with Cancelled or Error set.
            RaiseEvent SiloBuyCompleted(Me, New SiloBuyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Longitude and Latitude are sent as strings, not numbers. Whatever text the caller formats,
    ''' including a culture-specific decimal separator, reaches the service as written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiloLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiloLocation(ByVal Serial As String, ByVal Longitude As String, ByVal Latitude As String) As String
        ' The array order is Serial, Longitude, Latitude. For example, SiloLocation("A1", "12.5",
        ' "41.9") sends exactly those three strings in that order.
        Dim results() As Object = Me.Invoke("SiloLocation", New Object() {Serial, Longitude, Latitude})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SiloLocationAsync(ByVal Serial As String, ByVal Longitude As String, ByVal Latitude As String)
        Me.SiloLocationAsync(Serial, Longitude, Latitude, Nothing)
    End Sub
    
    Public Overloads Sub SiloLocationAsync(ByVal Serial As String, ByVal Longitude As String, ByVal Latitude As String, ByVal userState As Object)
        If (Me.SiloLocationOperationCompleted Is Nothing) Then
            Me.SiloLocationOperationCompleted = AddressOf Me.OnSiloLocationOperationCompleted
        End If
        ' Each operation has its own completion delegate and event. A SiloLocation reply therefore
        ' raises only SiloLocationCompleted, even when several operations are running at once on
        ' the same instance.
        Me.InvokeAsync("SiloLocation", New Object() {Serial, Longitude, Latitude}, Me.SiloLocationOperationCompleted, userState)
    End Sub
    
    Private Sub OnSiloLocationOperationCompleted(ByVal arg As Object)
        If (Not (Me.SiloLocationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments are built only when SiloLocationCompleted has at least one
            ' subscriber.
            RaiseEvent SiloLocationCompleted(Me, New SiloLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' To this client, Action is free text. The set of accepted values and the meaning of the
    ''' returned string are defined by the service, not checked here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiloActions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiloActions(ByVal Serial As String, ByVal Action As String) As String
        ' Serial and Action are sent in declaration order, and the reply's first element is
        ' returned as the action's string result.
        Dim results() As Object = Me.Invoke("SiloActions", New Object() {Serial, Action})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SiloActionsAsync(ByVal Serial As String, ByVal Action As String)
        Me.SiloActionsAsync(Serial, Action, Nothing)
    End Sub
    
    Public Overloads Sub SiloActionsAsync(ByVal Serial As String, ByVal Action As String, ByVal userState As Object)
        If (Me.SiloActionsOperationCompleted Is Nothing) Then
            Me.SiloActionsOperationCompleted = AddressOf Me.OnSiloActionsOperationCompleted
        End If
        ' userState may be any object, including Nothing. It is not sent to the service; it only
        ' comes back in SiloActionsCompletedEventArgs.
        Me.InvokeAsync("SiloActions", New Object() {Serial, Action}, Me.SiloActionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSiloActionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SiloActionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SiloActionsCompleted(Me, New SiloActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes only Serial. The returned string is passed back unparsed, so any option
    ''' list it encodes must be decoded by the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiloBuyOptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiloBuyOptions(ByVal Serial As String) As String
        ' A one-element argument array matches the single Serial parameter. Adding a parameter to
        ' the signature without adding it here would break the positional mapping Invoke relies
        ' on.
        Dim results() As Object = Me.Invoke("SiloBuyOptions", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SiloBuyOptionsAsync(ByVal Serial As String)
        Me.SiloBuyOptionsAsync(Serial, Nothing)
    End Sub
    
    Public Overloads Sub SiloBuyOptionsAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.SiloBuyOptionsOperationCompleted Is Nothing) Then
            Me.SiloBuyOptionsOperationCompleted = AddressOf Me.OnSiloBuyOptionsOperationCompleted
        End If
        ' Apart from the operation name and its single argument, the call is the same as the
        ' SiloBuyOptions blocking path.
        Me.InvokeAsync("SiloBuyOptions", New Object() {Serial}, Me.SiloBuyOptionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSiloBuyOptionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SiloBuyOptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed SiloBuyOptionsCompletedEventArgs is built fresh for each completion, so
            ' handlers never see state left over from an earlier call.
            RaiseEvent SiloBuyOptionsCompleted(Me, New SiloBuyOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' CheckWork has the same signature as CheckActiveWork. The distinct action URI and Invoke name
    ''' are the only things that keep the two calls apart on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckWork", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckWork(ByVal Serial As String) As String
        ' Blocks until the service answers for this Serial and then returns its string reply.
        Dim results() As Object = Me.Invoke("CheckWork", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CheckWorkAsync(ByVal Serial As String)
        Me.CheckWorkAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is cached in CheckWorkOperationCompleted after the first call and is never
    ''' cleared in this code.
    ''' </summary>
    Public Overloads Sub CheckWorkAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.CheckWorkOperationCompleted Is Nothing) Then
            Me.CheckWorkOperationCompleted = AddressOf Me.OnCheckWorkOperationCompleted
        End If
        Me.InvokeAsync("CheckWork", New Object() {Serial}, Me.CheckWorkOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckWorkOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckWorkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckWorkCompleted(Me, New CheckWorkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This action is separate from CheckWork even though the argument shape is the same. Keeping
    ''' the action string and the Invoke name paired is what routes the request correctly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckActiveWork", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckActiveWork(ByVal Serial As String) As String
        ' Example: CheckActiveWork("A1") and CheckWork("A1") send identical payloads under
        ' different operation element names.
        Dim results() As Object = Me.Invoke("CheckActiveWork", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CheckActiveWorkAsync(ByVal Serial As String)
        Me.CheckActiveWorkAsync(Serial, Nothing)
    End Sub
    
    Public Overloads Sub CheckActiveWorkAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.CheckActiveWorkOperationCompleted Is Nothing) Then
            Me.CheckActiveWorkOperationCompleted = AddressOf Me.OnCheckActiveWorkOperationCompleted
        End If
        ' Completion is routed to OnCheckActiveWorkOperationCompleted, not to the CheckWork
        ' handler, because each operation caches its own delegate.
        Me.InvokeAsync("CheckActiveWork", New Object() {Serial}, Me.CheckActiveWorkOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckActiveWorkOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckActiveWorkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckActiveWorkCompleted(Me, New CheckActiveWorkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike most operations here, this one is keyed by IDContributor rather than Serial. The
    ''' parameter name still becomes the element name in the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDiary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDiary(ByVal IDContributor As String) As String
        ' The returned diary text is handed back exactly as the service produced it.
        Dim results() As Object = Me.Invoke("GetDiary", New Object() {IDContributor})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetDiaryAsync(ByVal IDContributor As String)
        Me.GetDiaryAsync(IDContributor, Nothing)
    End Sub
    
    Public Overloads Sub GetDiaryAsync(ByVal IDContributor As String, ByVal userState As Object)
        If (Me.GetDiaryOperationCompleted Is Nothing) Then
            Me.GetDiaryOperationCompleted = AddressOf Me.OnGetDiaryOperationCompleted
        End If
        ' userState is passed through unchanged, so callers can tag each diary request with the
        ' contributor it belongs to.
        Me.InvokeAsync("GetDiary", New Object() {IDContributor}, Me.GetDiaryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDiaryOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDiaryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDiaryCompleted(Me, New GetDiaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWork", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWork(ByVal Serial As String) As String
        ' Sends Serial and waits. Faults and transport failures propagate as exceptions, as in
        ' every blocking function here.
        Dim results() As Object = Me.Invoke("GetWork", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetWorkAsync(ByVal Serial As String)
        Me.GetWorkAsync(Serial, Nothing)
    End Sub
    
    Public Overloads Sub GetWorkAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.GetWorkOperationCompleted Is Nothing) Then
            Me.GetWorkOperationCompleted = AddressOf Me.OnGetWorkOperationCompleted
        End If
        ' The request goes out on the protocol's asynchronous path, and GetWorkCompleted fires
        ' once when it ends.
        Me.InvokeAsync("GetWork", New Object() {Serial}, Me.GetWorkOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWorkOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetWorkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetWorkCompleted(Me, New GetWorkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckTasks", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckTasks(ByVal Serial As String) As String
        ' A single-argument request. The reply string is cast without validation, so an unexpected
        ' element type in the response would fail in CType.
        Dim results() As Object = Me.Invoke("CheckTasks", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CheckTasksAsync(ByVal Serial As String)
        Me.CheckTasksAsync(Serial, Nothing)
    End Sub
    
    Public Overloads Sub CheckTasksAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.CheckTasksOperationCompleted Is Nothing) Then
            Me.CheckTasksOperationCompleted = AddressOf Me.OnCheckTasksOperationCompleted
        End If
        ' The shared InvokeAsync pattern is used, with CheckTasksOperationCompleted as the
        ' completion route.
        Me.InvokeAsync("CheckTasks", New Object() {Serial}, Me.CheckTasksOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckTasksOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckTasksCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckTasksCompleted(Me, New CheckTasksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation is keyed by IDTask. An identifier obtained from another call's returned
    ''' string has to be extracted by the caller, because this client passes no typed data between
    ''' operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EndTasks", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EndTasks(ByVal IDTask As String) As String
        ' Example: EndTasks("7") sends one element named IDTask containing the text 7.
        Dim results() As Object = Me.Invoke("EndTasks", New Object() {IDTask})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub EndTasksAsync(ByVal IDTask As String)
        Me.EndTasksAsync(IDTask, Nothing)
    End Sub
    
    Public Overloads Sub EndTasksAsync(ByVal IDTask As String, ByVal userState As Object)
        If (Me.EndTasksOperationCompleted Is Nothing) Then
            Me.EndTasksOperationCompleted = AddressOf Me.OnEndTasksOperationCompleted
        End If
        ' Cancellation or failure reaches EndTasksCompleted through the Cancelled and Error values
        ' instead of being thrown here.
        Me.InvokeAsync("EndTasks", New Object() {IDTask}, Me.EndTasksOperationCompleted, userState)
    End Sub
    
    Private Sub OnEndTasksOperationCompleted(ByVal arg As Object)
        If (Not (Me.EndTasksCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EndTasksCompleted(Me, New EndTasksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes three string parameters in the order Serial, IDContributor, Entry. Entry is written
    ''' into the XML as text, so characters such as &lt; and &amp; are escaped by the serializer and
    ''' do not corrupt the envelope.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WorkSaveDiary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WorkSaveDiary(ByVal Serial As String, ByVal IDContributor As String, ByVal Entry As String) As String
        ' Example: WorkSaveDiary("A1", "5", "checked") yields the array {"A1", "5", "checked"},
        ' and each entry maps to the parameter at the same position.
        Dim results() As Object = Me.Invoke("WorkSaveDiary", New Object() {Serial, IDContributor, Entry})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub WorkSaveDiaryAsync(ByVal Serial As String, ByVal IDContributor As String, ByVal Entry As String)
        Me.WorkSaveDiaryAsync(Serial, IDContributor, Entry, Nothing)
    End Sub
    
    Public Overloads Sub WorkSaveDiaryAsync(ByVal Serial As String, ByVal IDContributor As String, ByVal Entry As String, ByVal userState As Object)
        If (Me.WorkSaveDiaryOperationCompleted Is Nothing) Then
            Me.WorkSaveDiaryOperationCompleted = AddressOf Me.OnWorkSaveDiaryOperationCompleted
        End If
        ' All three values plus userState are captured now, so they are fixed for this request
        ' once the Sub returns.
        Me.InvokeAsync("WorkSaveDiary", New Object() {Serial, IDContributor, Entry}, Me.WorkSaveDiaryOperationCompleted, userState)
    End Sub
    
    Private Sub OnWorkSaveDiaryOperationCompleted(ByVal arg As Object)
        If (Not (Me.WorkSaveDiaryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent WorkSaveDiaryCompleted(Me, New WorkSaveDiaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation mirrors WorkSaveDiary but sends Outcome in the third position. Because the
    ''' two signatures match in shape, a mix-up between them would not be caught at compile time.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WorkSaveOutcome", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WorkSaveOutcome(ByVal Serial As String, ByVal IDContributor As String, ByVal Outcome As String) As String
        ' The array order is Serial, IDContributor, Outcome, matching the declared parameters one
        ' to one.
        Dim results() As Object = Me.Invoke("WorkSaveOutcome", New Object() {Serial, IDContributor, Outcome})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub WorkSaveOutcomeAsync(ByVal Serial As String, ByVal IDContributor As String, ByVal Outcome As String)
        Me.WorkSaveOutcomeAsync(Serial, IDContributor, Outcome, Nothing)
    End Sub
    
    Public Overloads Sub WorkSaveOutcomeAsync(ByVal Serial As String, ByVal IDContributor As String, ByVal Outcome As String, ByVal userState As Object)
        If (Me.WorkSaveOutcomeOperationCompleted Is Nothing) Then
            Me.WorkSaveOutcomeOperationCompleted = AddressOf Me.OnWorkSaveOutcomeOperationCompleted
        End If
        ' WorkSaveOutcomeOperationCompleted is reused on later calls, so only the first
        ' asynchronous call pays for creating the delegate.
        Me.InvokeAsync("WorkSaveOutcome", New Object() {Serial, IDContributor, Outcome}, Me.WorkSaveOutcomeOperationCompleted, userState)
    End Sub
    
    Private Sub OnWorkSaveOutcomeOperationCompleted(ByVal arg As Object)
        If (Not (Me.WorkSaveOutcomeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent WorkSaveOutcomeCompleted(Me, New WorkSaveOutcomeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' IDUser comes first and Site second, which departs from the Serial-first order used by most
    ''' operations. Calls that pass arguments by position need care here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiteAlarms", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiteAlarms(ByVal IDUser As String, ByVal Site As String) As String
        ' The array keeps IDUser before Site. Reversing it would send the user identifier under
        ' the Site element name.
        Dim results() As Object = Me.Invoke("SiteAlarms", New Object() {IDUser, Site})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SiteAlarmsAsync(ByVal IDUser As String, ByVal Site As String)
        Me.SiteAlarmsAsync(IDUser, Site, Nothing)
    End Sub
    
    Public Overloads Sub SiteAlarmsAsync(ByVal IDUser As String, ByVal Site As String, ByVal userState As Object)
        If (Me.SiteAlarmsOperationCompleted Is Nothing) Then
            Me.SiteAlarmsOperationCompleted = AddressOf Me.OnSiteAlarmsOperationCompleted
        End If
        ' The request is queued with the site alarm arguments, and this Sub returns before any
        ' reply arrives.
        Me.InvokeAsync("SiteAlarms", New Object() {IDUser, Site}, Me.SiteAlarmsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSiteAlarmsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SiteAlarmsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SiteAlarmsCompleted(Me, New SiteAlarmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' AlarmSites takes only the user identifier and returns the service's string reply unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AlarmSites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AlarmSites(ByVal IDUser As String) As String
        ' Blocks the caller until the reply arrives or the Timeout property expires.
        Dim results() As Object = Me.Invoke("AlarmSites", New Object() {IDUser})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AlarmSitesAsync(ByVal IDUser As String)
        Me.AlarmSitesAsync(IDUser, Nothing)
    End Sub
    
    Public Overloads Sub AlarmSitesAsync(ByVal IDUser As String, ByVal userState As Object)
        If (Me.AlarmSitesOperationCompleted Is Nothing) Then
            Me.AlarmSitesOperationCompleted = AddressOf Me.OnAlarmSitesOperationCompleted
        End If
        ' The completion route is OnAlarmSitesOperationCompleted, whose event fires only if a
        ' handler is subscribed.
        Me.InvokeAsync("AlarmSites", New Object() {IDUser}, Me.AlarmSitesOperationCompleted, userState)
    End Sub
    
    Private Sub OnAlarmSitesOperationCompleted(ByVal arg As Object)
        If (Not (Me.AlarmSitesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AlarmSitesCompleted(Me, New AlarmSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation is keyed by IDAlert. The same binding rules apply: the action URI, namespaces
    ''' and parameter name must match the service contract.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAlert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAlert(ByVal IDAlert As String) As String
        ' Returns the alert as the service's raw string, element 0 of the reply.
        Dim results() As Object = Me.Invoke("GetAlert", New Object() {IDAlert})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetAlertAsync(ByVal IDAlert As String)
        Me.GetAlertAsync(IDAlert, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is cached on first use, as in the other asynchronous overloads, and stays set
    ''' for the life of this client instance.
    ''' </summary>
    Public Overloads Sub GetAlertAsync(ByVal IDAlert As String, ByVal userState As Object)
        If (Me.GetAlertOperationCompleted Is Nothing) Then
            Me.GetAlertOperationCompleted = AddressOf Me.OnGetAlertOperationCompleted
        End If
        ' The request is queued through InvokeAsync, and its completion is delivered through the
        ' GetAlertOperationCompleted delegate.
        Me.InvokeAsync("GetAlert", New Object() {IDAlert}, Me.GetAlertOperationCompleted, userState)
    End Sub
    
End Class
