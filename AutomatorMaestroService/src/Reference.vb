Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class SiloFunctions
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts FetchAlarms in the background and returns before any reply arrives. HostName is the
    ''' only value sent, while userState is never sent: it is held with the pending call and handed
    ''' back as UserState on the completed event, so a caller running several requests can match
    ''' each reply to the request that caused it.
    ''' </summary>
    Public Overloads Sub FetchAlarmsAsync(ByVal HostName As String, ByVal userState As Object)
        If (Me.FetchAlarmsOperationCompleted Is Nothing) Then
            ' The callback delegate is created on first use and then reused by every later
            ' background call of this operation on this instance.
            Me.FetchAlarmsOperationCompleted = AddressOf Me.OnFetchAlarmsOperationCompleted
        End If
        ' Returns at once. The reply arrives through the callback, which the event-based async
        ' pattern posts to the synchronization context that was current when the call started,
        ' such as a UI thread.
        Me.InvokeAsync("FetchAlarms", New Object() {HostName}, Me.FetchAlarmsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync calls this once the FetchAlarms call has a reply, a failure or a cancellation.
    ''' It does no work of its own beyond repackaging the base arguments into the typed
    ''' FetchAlarmsCompletedEventArgs that handlers expect.
    ''' </summary>
    Private Sub OnFetchAlarmsOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached. With no subscriber, the result
        ' is dropped without notice, and so is any error or cancellation. Attach the handler
        ' before starting the call.
        If (Not (Me.FetchAlarmsCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs here. Its Results, Error,
            ' Cancelled and UserState are handed on unchanged to the typed event arguments.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers run in the order they were attached. The Result property of the new
            ' arguments throws when Error or Cancelled is set, so a handler should test those two
            ' first and read Result only after a clean finish.
            RaiseEvent FetchAlarmsCompleted(Me, New FetchAlarmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action URI, the request and response namespaces, and the wrapped literal style
    ''' together shape the SOAP message sent. Changing any of them changes what the service
    ''' receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FetchActiveAlarms", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FetchActiveAlarms(ByVal HostName As String) As String
        ' Invoke finds the web method by this name on the client type and reads its
        ' SoapDocumentMethod attribute from there. The string must stay equal to the
        ' function's own name, because renaming one without the other still compiles and only
        ' fails when the call runs.
        Dim results() As Object = Me.Invoke("FetchActiveAlarms", New Object() {HostName})
        ' Element 0 holds the return value, and under Option Strict Off the cast is checked
        ' only at run time. CType of Nothing to String gives Nothing, so a reply without a
        ' value reaches the caller as Nothing rather than as an empty string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short form for callers that neither cancel nor match replies; it adds nothing but the
    ''' forwarding below. Overlapping calls made through this overload share the same Nothing state,
    ''' and the base class needs distinct state objects to tell pending calls apart.
    ''' </summary>
    Public Overloads Sub FetchActiveAlarmsAsync(ByVal HostName As String)
        ' Passes Nothing as userState, so the caller keeps no object of its own that could
        ' name this call in CancelAsync.
        Me.FetchActiveAlarmsAsync(HostName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Every shorter FetchActiveAlarmsAsync overload ends here. HostName is packed as the single
    ''' request value, and userState stays on this side until it reappears as UserState on
    ''' FetchActiveAlarmsCompleted.
    ''' </summary>
    Public Overloads Sub FetchActiveAlarmsAsync(ByVal HostName As String, ByVal userState As Object)
        If (Me.FetchActiveAlarmsOperationCompleted Is Nothing) Then
            ' AddressOf binds the callback to this instance, so completions are routed back to the
            ' same client object that started the call, not to any other instance of the class.
            Me.FetchActiveAlarmsOperationCompleted = AddressOf Me.OnFetchActiveAlarmsOperationCompleted
        End If
        ' The parameter array is built fresh for each call. Strings cannot change in place, so a
        ' later change to the caller's HostName variable cannot alter a request that has already
        ' started.
        Me.InvokeAsync("FetchActiveAlarms", New Object() {HostName}, Me.FetchActiveAlarmsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per FetchActiveAlarmsAsync call, on the context captured when the call started. It
    ''' reads nothing from the service itself; all it receives is the base class's completion
    ''' arguments.
    ''' </summary>
    Private Sub OnFetchActiveAlarmsOperationCompleted(ByVal arg As Object)
        ' In VB, comparison binds more tightly than Not, so this reads as Not (field Is Nothing).
        ' FetchActiveAlarmsCompletedEvent is the hidden backing field VB keeps for the
        ' FetchActiveAlarmsCompleted event, and the test is True when at least one handler is
        ' attached.
        If (Not (Me.FetchActiveAlarmsCompletedEvent) Is Nothing) Then
            ' The cast relies on the base class passing an InvokeCompletedEventArgs. Any other
            ' object here would throw InvalidCastException inside the callback instead of reaching
            ' a handler.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed by reference, so Result on the typed arguments later reads element
            ' 0 of the same array the base class filled. Error, Cancelled and UserState are copied
            ' as they stand.
            RaiseEvent FetchActiveAlarmsCompleted(Me, New FetchActiveAlarmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action URI travels as the SOAPAction header of a SOAP 1.1 request. Under wrapped style,
    ''' the request body is one element named after the operation, FetchMessages, holding one child
    ''' per parameter, named after that parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FetchMessages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FetchMessages(ByVal HostName As String) As String
        ' The child element is called HostName because wrapped style takes element names from
        ' parameter names. Renaming the parameter in this signature would rename the element the
        ' service receives, even though every caller still compiles.
        Dim results() As Object = Me.Invoke("FetchMessages", New Object() {HostName})
        ' An empty result element deserializes to an empty string, while an absent one leaves
        ' element 0 as Nothing. Callers that must treat both alike need to test for each.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Without a state object, the completed event's UserState is Nothing. A handler then has no
    ''' way to tell which of several FetchMessagesAsync calls a given reply belongs to.
    ''' </summary>
    Public Overloads Sub FetchMessagesAsync(ByVal HostName As String)
        ' Forwards with Nothing so that both overloads share one code path and send identical
        ' requests.
        Me.FetchMessagesAsync(HostName, Nothing)
    End Sub
    
    ''' <summary>
    ''' The state object is never serialized: only HostName goes into the request. The state is kept
    ''' with the pending call and comes back unchanged with the reply.
    ''' </summary>
    Public Overloads Sub FetchMessagesAsync(ByVal HostName As String, ByVal userState As Object)
        If (Me.FetchMessagesOperationCompleted Is Nothing) Then
            Me.FetchMessagesOperationCompleted = AddressOf Me.OnFetchMessagesOperationCompleted
        End If
        ' Control returns to the caller here. Until FetchMessagesCompleted fires, nothing on this
        ' instance tells whether the call succeeded, failed or is still running.
        Me.InvokeAsync("FetchMessages", New Object() {HostName}, Me.FetchMessagesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The completion path for FetchMessagesAsync. Like the other callbacks, it runs after the
    ''' reply has already been read into the base arguments.
    ''' </summary>
    Private Sub OnFetchMessagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.FetchMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments keep the raw array and convert element 0 to String only when a
            ' handler reads Result. No conversion happens here, and a failed call is never
            ' indexed.
            RaiseEvent FetchMessagesCompleted(Me, New FetchMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The same wrapped, literal settings as the other operations. The GetLocationEx request
    ''' element carries a Longitude child and then a Latitude child, in declaration order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocationEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLocationEx(ByVal Longitude As String, ByVal Latitude As String) As String
        ' Both coordinates go out as strings, longitude first and then latitude. Nothing on
        ' this side parses or range-checks them, so the text the caller passes is sent as it
        ' stands.
        Dim results() As Object = Me.Invoke("GetLocationEx", New Object() {Longitude, Latitude})
        ' The returned text is passed back as received. Nothing on this side parses it or checks
        ' its format.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Coordinate strings go out exactly as the caller formats them. A value written in a culture
    ''' with a decimal comma, such as 28,5, reaches the service with the comma. The Double
    ''' coordinates of Panic differ: the XML serializer writes those with invariant formatting, as
    ''' 28.5.
    ''' </summary>
    Public Overloads Sub GetLocationExAsync(ByVal Longitude As String, ByVal Latitude As String)
        ' Forwards with Nothing as state; longitude stays first and latitude second on the way
        ' through.
        Me.GetLocationExAsync(Longitude, Latitude, Nothing)
    End Sub
    
    ''' <summary>
    ''' Because userState is typed Object, a call that passes three strings compiles. The first two
    ''' are then sent as coordinates, and the third silently becomes UserState.
    ''' </summary>
    Public Overloads Sub GetLocationExAsync(ByVal Longitude As String, ByVal Latitude As String, ByVal userState As Object)
        If (Me.GetLocationExOperationCompleted Is Nothing) Then
            ' The delegate field is shared by every GetLocationExAsync call on this instance,
            ' whichever overload started it.
            Me.GetLocationExOperationCompleted = AddressOf Me.OnGetLocationExOperationCompleted
        End If
        ' Builds the same two-element array as the synchronous GetLocationEx, so both paths send
        ' identical requests for the same inputs.
        Me.InvokeAsync("GetLocationEx", New Object() {Longitude, Latitude}, Me.GetLocationExOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the finished GetLocationEx call. The coordinate strings that were sent are not
    ''' available here, so a handler that needs them must get them through userState.
    ''' </summary>
    Private Sub OnGetLocationExOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLocationExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetLocationExCompletedEventArgs takes the base Results array, whose element 0 holds
            ' the text the service returned.
            RaiseEvent GetLocationExCompleted(Me, New GetLocationExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' IDAsset is written with invariant formatting inside the CurrentInfo wrapper element. An ID
    ''' of 12345 goes out as 12345 whatever the current thread culture is.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CurrentInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CurrentInfo(ByVal IDAsset As Double) As String
        ' The asset ID is sent as a Double. Whole-number IDs up to 2^53
        ' (9,007,199,254,740,992) convert exactly; above that, neighbouring IDs can round to
        ' the same value.
        Dim results() As Object = Me.Invoke("CurrentInfo", New Object() {IDAsset})
        ' Element 0 is the only output of this operation. A reply that carried no value reaches
        ' the caller as Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Nothing rounds IDAsset before it goes out. A fractional value such as 12.5 compiles and is
    ''' sent as it stands.
    ''' </summary>
    Public Overloads Sub CurrentInfoAsync(ByVal IDAsset As Double)
        ' Forwards with Nothing as state, so CancelAsync cannot single out a call started this
        ' way.
        Me.CurrentInfoAsync(IDAsset, Nothing)
    End Sub
    
    ''' <summary>
    ''' The base class holds the state object until the call finishes and then returns it as
    ''' UserState; it never leaves the process.
    ''' </summary>
    Public Overloads Sub CurrentInfoAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.CurrentInfoOperationCompleted Is Nothing) Then
            Me.CurrentInfoOperationCompleted = AddressOf Me.OnCurrentInfoOperationCompleted
        End If
        ' IDAsset is boxed into the Object array here, so its value is fixed at this point, before
        ' the request is written.
        Me.InvokeAsync("CurrentInfo", New Object() {IDAsset}, Me.CurrentInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called after CurrentInfoAsync finishes. The ID that was sent is not part of the completion
    ''' arguments, so callers needing it should carry it in userState.
    ''' </summary>
    Private Sub OnCurrentInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.CurrentInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' CurrentInfoCompletedEventArgs exposes the reply as a String Result, read from
            ' element 0 of the array passed here.
            RaiseEvent CurrentInfoCompleted(Me, New CurrentInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same settings as CurrentInfo, but the reply element is read as a Double, not as text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CurrentLongitude", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CurrentLongitude(ByVal IDAsset As Double) As Double
        ' The reply's first value is the longitude. The array comes back from Invoke already
        ' deserialized to the declared Double type.
        Dim results() As Object = Me.Invoke("CurrentLongitude", New Object() {IDAsset})
        ' CType of Nothing to Double gives 0. A reply without a value would therefore read as
        ' a longitude of 0, which cannot be told apart from a real position on that meridian.
        Return CType(results(0),Double)
    End Function
    
    ''' <summary>
    ''' Asynchronous form with no state; the handler receives the longitude through
    ''' CurrentLongitudeCompletedEventArgs.Result.
    ''' </summary>
    Public Overloads Sub CurrentLongitudeAsync(ByVal IDAsset As Double)
        ' Forwards with Nothing as state, sending the same IDAsset unchanged.
        Me.CurrentLongitudeAsync(IDAsset, Nothing)
    End Sub
    
    ''' <summary>
    ''' Longitude and latitude are fetched by separate requests made at different times. Nothing
    ''' here ties the two values to a single reading, so a caller pairing them must accept that gap.
    ''' </summary>
    Public Overloads Sub CurrentLongitudeAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.CurrentLongitudeOperationCompleted Is Nothing) Then
            Me.CurrentLongitudeOperationCompleted = AddressOf Me.OnCurrentLongitudeOperationCompleted
        End If
        ' The operation name must match the CurrentLongitude function declared above, because that
        ' function's attribute supplies the SOAP settings used by the background call.
        Me.InvokeAsync("CurrentLongitude", New Object() {IDAsset}, Me.CurrentLongitudeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the finished longitude call; the reply value is still boxed inside the base Results
    ''' array at this point.
    ''' </summary>
    Private Sub OnCurrentLongitudeOperationCompleted(ByVal arg As Object)
        If (Not (Me.CurrentLongitudeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments unbox element 0 to Double on each read of Result. A missing
            ' value reads as 0 there too, just as in the synchronous call.
            RaiseEvent CurrentLongitudeCompleted(Me, New CurrentLongitudeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped, literal settings as CurrentLongitude, with a Double reply element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CurrentLatitude", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CurrentLatitude(ByVal IDAsset As Double) As Double
        ' Only IDAsset is sent. The request carries no reference to an earlier longitude call, so
        ' the two values cannot be matched on the service side through this method.
        Dim results() As Object = Me.Invoke("CurrentLatitude", New Object() {IDAsset})
        ' The same applies to latitude: a missing value would read as 0, the equator.
        Return CType(results(0),Double)
    End Function
    
    ''' <summary>
    ''' No-state overload for the latitude lookup; its reply arrives through
    ''' CurrentLatitudeCompleted.
    ''' </summary>
    Public Overloads Sub CurrentLatitudeAsync(ByVal IDAsset As Double)
        ' Forwards with Nothing as state.
        Me.CurrentLatitudeAsync(IDAsset, Nothing)
    End Sub
    
    ''' <summary>
    ''' State object overload. Giving the latitude call and its matching longitude call the same
    ''' kind of tag in userState lets one handler pair the two replies.
    ''' </summary>
    Public Overloads Sub CurrentLatitudeAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.CurrentLatitudeOperationCompleted Is Nothing) Then
            Me.CurrentLatitudeOperationCompleted = AddressOf Me.OnCurrentLatitudeOperationCompleted
        End If
        ' Boxes IDAsset into the array exactly as the synchronous CurrentLatitude does.
        Me.InvokeAsync("CurrentLatitude", New Object() {IDAsset}, Me.CurrentLatitudeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for CurrentLatitudeAsync, run on the context captured when the call began.
    ''' </summary>
    Private Sub OnCurrentLatitudeOperationCompleted(ByVal arg As Object)
        If (Not (Me.CurrentLatitudeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' CurrentLatitudeCompletedEventArgs reads element 0 as a Double, so Result is 0 when
            ' the reply carried no value.
            RaiseEvent CurrentLatitudeCompleted(Me, New CurrentLatitudeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SetCommand request carries two children, IDAsset and then Trigger. Trigger is written as
    ''' an integer value, and IDAsset as a double with invariant formatting.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCommand", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetCommand(ByVal IDAsset As Double, ByVal Trigger As Integer) As Object
        ' Trigger is boxed as an Integer. A value outside the Integer range cannot reach here,
        ' because the conversion to Integer happens at the call site.
        Dim results() As Object = Me.Invoke("SetCommand", New Object() {IDAsset, Trigger})
        ' The result is returned uncast as Object. Its run-time type depends on what the
        ' serializer reads from the reply, so callers must test it before use.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Asynchronous SetCommand with no state object; the result arrives as an untyped Object in
    ''' SetCommandCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub SetCommandAsync(ByVal IDAsset As Double, ByVal Trigger As Integer)
        ' Forwards with Nothing as state, keeping the IDAsset and Trigger order unchanged.
        Me.SetCommandAsync(IDAsset, Trigger, Nothing)
    End Sub
    
    ''' <summary>
    ''' Passing a distinct userState for each command lets a handler, or CancelAsync, tell apart
    ''' several commands sent to the same asset.
    ''' </summary>
    Public Overloads Sub SetCommandAsync(ByVal IDAsset As Double, ByVal Trigger As Integer, ByVal userState As Object)
        If (Me.SetCommandOperationCompleted Is Nothing) Then
            Me.SetCommandOperationCompleted = AddressOf Me.OnSetCommandOperationCompleted
        End If
        ' IDAsset and Trigger go in the same order as in the synchronous SetCommand. Swapping them
        ' would not compile here, because Trigger is an Integer parameter and the order is fixed
        ' by the signature.
        Me.InvokeAsync("SetCommand", New Object() {IDAsset, Trigger}, Me.SetCommandOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for SetCommandAsync. Error here carries transport or SOAP failures, which
    ''' are separate from whatever the Object result itself reports.
    ''' </summary>
    Private Sub OnSetCommandOperationCompleted(ByVal arg As Object)
        ' SetCommandAsync has the same rule: without a subscriber, a failed command is never
        ' reported to the caller.
        If (Not (Me.SetCommandCompletedEvent) Is Nothing) Then
            ' Casts the base arguments exactly as the other callbacks do.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' SetCommandCompletedEventArgs.Result returns element 0 as an Object with no
            ' conversion, so its run-time type depends on the reply.
            RaiseEvent SetCommandCompleted(Me, New SetCommandCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Utilised sends IDAsset first and Start second. Start is written as the text true or false in
    ''' the request element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Utilised", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Utilised(ByVal IDAsset As Double, ByVal Start As Boolean) As String
        ' Start is sent as a plain Boolean flag alongside the asset ID, in that order.
        Dim results() As Object = Me.Invoke("Utilised", New Object() {IDAsset, Start})
        ' Converts element 0 to String. A reply carrying no value reaches the caller as Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' No-state overload; both values are forwarded unchanged with Nothing as state.
    ''' </summary>
    Public Overloads Sub UtilisedAsync(ByVal IDAsset As Double, ByVal Start As Boolean)
        ' Forwarding keeps IDAsset before Start, matching the synchronous form.
        Me.UtilisedAsync(IDAsset, Start, Nothing)
    End Sub
    
    ''' <summary>
    ''' Two overlapping calls, one with Start True and one with Start False, can only be matched to
    ''' their replies through distinct userState objects.
    ''' </summary>
    Public Overloads Sub UtilisedAsync(ByVal IDAsset As Double, ByVal Start As Boolean, ByVal userState As Object)
        If (Me.UtilisedOperationCompleted Is Nothing) Then
            Me.UtilisedOperationCompleted = AddressOf Me.OnUtilisedOperationCompleted
        End If
        ' Packs IDAsset and the Boolean Start into the array in the order the service expects,
        ' which is the declaration order above.
        Me.InvokeAsync("Utilised", New Object() {IDAsset, Start}, Me.UtilisedOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for UtilisedAsync; it raises UtilisedCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnUtilisedOperationCompleted(ByVal arg As Object)
        If (Not (Me.UtilisedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UtilisedCompletedEventArgs exposes the reply as text through Result.
            RaiseEvent UtilisedCompleted(Me, New UtilisedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' CalculateRoute sends IDStructure and then IDSignal. The reply element is read as a Boolean,
    ''' which arrives as the text true or false.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CalculateRoute", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CalculateRoute(ByVal IDStructure As Double, ByVal IDSignal As Double) As Boolean
        ' Both IDs are Doubles, so passing them in the wrong order is not caught by the
        ' compiler; the structure ID must come first and the signal ID second.
        Dim results() As Object = Me.Invoke("CalculateRoute", New Object() {IDStructure, IDSignal})
        ' CType of Nothing to Boolean gives False, so a reply without a value reads the same
        ' as an explicit False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' No-state asynchronous route call; the Boolean answer arrives through
    ''' CalculateRouteCompletedEventArgs.Result.
    ''' </summary>
    Public Overloads Sub CalculateRouteAsync(ByVal IDStructure As Double, ByVal IDSignal As Double)
        ' Forwards with Nothing as state, keeping the structure ID first.
        Me.CalculateRouteAsync(IDStructure, IDSignal, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both IDs are Doubles, so swapping them compiles here too; the state object must come third.
    ''' </summary>
    Public Overloads Sub CalculateRouteAsync(ByVal IDStructure As Double, ByVal IDSignal As Double, ByVal userState As Object)
        If (Me.CalculateRouteOperationCompleted Is Nothing) Then
            Me.CalculateRouteOperationCompleted = AddressOf Me.OnCalculateRouteOperationCompleted
        End If
        ' Same two-element array as the synchronous CalculateRoute.
        Me.InvokeAsync("CalculateRoute", New Object() {IDStructure, IDSignal}, Me.CalculateRouteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for CalculateRouteAsync. A failed call has Error set, and its Result then
    ''' throws instead of returning False.
    ''' </summary>
    Private Sub OnCalculateRouteOperationCompleted(ByVal arg As Object)
        If (Not (Me.CalculateRouteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' CalculateRouteCompletedEventArgs converts element 0 to Boolean when Result is read,
            ' so a missing value reads as False there as well.
            RaiseEvent CalculateRouteCompleted(Me, New CalculateRouteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' AssetState takes one Double ID and returns text, using the same wrapped, literal settings as
    ''' the other operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssetState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssetState(ByVal IDAsset As Double) As String
        ' Only IDAsset is sent; nothing about the asset's previous state is passed in.
        Dim results() As Object = Me.Invoke("AssetState", New Object() {IDAsset})
        ' Element 0 converted to String. A reply carrying no value reaches the caller as Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' No-state asynchronous form of AssetState.
    ''' </summary>
    Public Overloads Sub AssetStateAsync(ByVal IDAsset As Double)
        ' Forwards with Nothing as state.
        Me.AssetStateAsync(IDAsset, Nothing)
    End Sub
    
    ''' <summary>
    ''' Overload with a state object that comes back as UserState on AssetStateCompleted.
    ''' </summary>
    Public Overloads Sub AssetStateAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.AssetStateOperationCompleted Is Nothing) Then
            ' The callback delegate is created once for this operation and kept on the instance
            ' for later calls.
            Me.AssetStateOperationCompleted = AddressOf Me.OnAssetStateOperationCompleted
        End If
        ' Sends the same single-element array as the synchronous form.
        Me.InvokeAsync("AssetState", New Object() {IDAsset}, Me.AssetStateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the finished AssetState call on the captured context.
    ''' </summary>
    Private Sub OnAssetStateOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssetStateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' AssetStateCompletedEventArgs holds the reply array and converts element 0 to String
            ' on each read of Result.
            RaiseEvent AssetStateCompleted(Me, New AssetStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ClosestSite returns text, while ClosestSiteEx takes the same single Double ID and returns a
    ''' Double. The two are separate operations with their own action URIs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClosestSite", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ClosestSite(ByVal IDAsset As Double) As String
        ' Sends IDAsset alone. Any distance or search limit is decided on the service side, not
        ' here.
        Dim results() As Object = Me.Invoke("ClosestSite", New Object() {IDAsset})
        ' Converts element 0 to String. A reply with no value gives Nothing, not an empty string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' No-state asynchronous form; the text result arrives through ClosestSiteCompleted.
    ''' </summary>
    Public Overloads Sub ClosestSiteAsync(ByVal IDAsset As Double)
        ' Forwards with Nothing as state.
        Me.ClosestSiteAsync(IDAsset, Nothing)
    End Sub
    
    ''' <summary>
    ''' State object overload for ClosestSite.
    ''' </summary>
    Public Overloads Sub ClosestSiteAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.ClosestSiteOperationCompleted Is Nothing) Then
            Me.ClosestSiteOperationCompleted = AddressOf Me.OnClosestSiteOperationCompleted
        End If
        ' The operation name must match the ClosestSite function, not ClosestSiteEx, or the reply
        ' would be read with the wrong return type.
        Me.InvokeAsync("ClosestSite", New Object() {IDAsset}, Me.ClosestSiteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for ClosestSiteAsync.
    ''' </summary>
    Private Sub OnClosestSiteOperationCompleted(ByVal arg As Object)
        If (Not (Me.ClosestSiteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' ClosestSiteCompletedEventArgs exposes element 0 as a String Result.
            RaiseEvent ClosestSiteCompleted(Me, New ClosestSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same single Double input as ClosestSite, but the reply element is read as a Double.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClosestSiteEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ClosestSiteEx(ByVal IDAsset As Double) As Double
        ' IDAsset is sent with invariant formatting, as in the other Double-ID operations.
        Dim results() As Object = Me.Invoke("ClosestSiteEx", New Object() {IDAsset})
        ' CType of Nothing to Double gives 0, so a reply that carried no value cannot be told
        ' apart from a returned 0.
        Return CType(results(0),Double)
    End Function
    
    ''' <summary>
    ''' No-state asynchronous form of ClosestSiteEx.
    ''' </summary>
    Public Overloads Sub ClosestSiteExAsync(ByVal IDAsset As Double)
        ' Forwards with Nothing as state.
        Me.ClosestSiteExAsync(IDAsset, Nothing)
    End Sub
    
    ''' <summary>
    ''' State object overload; the state never leaves the process.
    ''' </summary>
    Public Overloads Sub ClosestSiteExAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.ClosestSiteExOperationCompleted Is Nothing) Then
            Me.ClosestSiteExOperationCompleted = AddressOf Me.OnClosestSiteExOperationCompleted
        End If
        ' Sends the same single-element array as the synchronous ClosestSiteEx.
        Me.InvokeAsync("ClosestSiteEx", New Object() {IDAsset}, Me.ClosestSiteExOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for ClosestSiteExAsync, run when the reply, an error or a cancellation arrives.
    ''' </summary>
    Private Sub OnClosestSiteExOperationCompleted(ByVal arg As Object)
        If (Not (Me.ClosestSiteExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' ClosestSiteExCompletedEventArgs unboxes element 0 to Double each time Result is
            ' read.
            RaiseEvent ClosestSiteExCompleted(Me, New ClosestSiteExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The Panic request carries HostName, Longitude and Latitude children in that order. Both
    ''' Doubles are written with invariant formatting, so 28.5 goes out as 28.5 in any culture.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Panic", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Panic(ByVal HostName As String, ByVal Longitude As Double, ByVal Latitude As Double) As Boolean
        ' Invoke matches this array to the method's parameters by position, so it must follow
        ' the declaration order: host name, then longitude, then latitude. Swapping the two
        ' Double values still compiles and would send the coordinates reversed.
        Dim results() As Object = Me.Invoke("Panic", New Object() {HostName, Longitude, Latitude})
        ' A False here cannot be told apart from a reply that carried no value, for the same
        ' reason.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Asynchronous Panic with no state object. The caller returns at once and learns the outcome
    ''' only through PanicCompleted.
    ''' </summary>
    Public Overloads Sub PanicAsync(ByVal HostName As String, ByVal Longitude As Double, ByVal Latitude As Double)
        ' Forwards with Nothing as state, keeping longitude before latitude.
        Me.PanicAsync(HostName, Longitude, Latitude, Nothing)
    End Sub
    
    ''' <summary>
    ''' With four parameters, the state object is last. Because it is typed Object, a misplaced
    ''' Double would compile as state.
    ''' </summary>
    Public Overloads Sub PanicAsync(ByVal HostName As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal userState As Object)
        If (Me.PanicOperationCompleted Is Nothing) Then
            ' The delegate is created on the first PanicAsync call on this instance and reused
            ' afterwards.
            Me.PanicOperationCompleted = AddressOf Me.OnPanicOperationCompleted
        End If
        ' Builds the same three-element array as the synchronous Panic, so the coordinate order is
        ' identical on both paths.
        Me.InvokeAsync("Panic", New Object() {HostName, Longitude, Latitude}, Me.PanicOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for PanicAsync. If the call failed, Error is set on the arguments raised below, and
    ''' Result throws when read.
    ''' </summary>
    Private Sub OnPanicOperationCompleted(ByVal arg As Object)
        If (Not (Me.PanicCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With PanicAsync, this event is the only place the caller learns whether the
            ' report went through. If nothing is subscribed, a failed report raises nothing
            ' anywhere.
            RaiseEvent PanicCompleted(Me, New PanicCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Diligence sends HostName, then Awake, then Passed. The two Integers are written as plain
    ''' integer values, and the reply is read as a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Diligence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Diligence(ByVal HostName As String, ByVal Awake As Integer, ByVal Passed As Integer) As Boolean
        ' Awake and Passed are sent as two separate Integers after the host name. Their order
        ' is fixed by position, so swapping them compiles and sends the values the wrong way
        ' round.
        Dim results() As Object = Me.Invoke("Diligence", New Object() {HostName, Awake, Passed})
        ' Converts element 0 to Boolean. A missing value reads as False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' No-state asynchronous form of Diligence.
    ''' </summary>
    Public Overloads Sub DiligenceAsync(ByVal HostName As String, ByVal Awake As Integer, ByVal Passed As Integer)
        ' Forwards with Nothing as state, keeping Awake before Passed.
        Me.DiligenceAsync(HostName, Awake, Passed, Nothing)
    End Sub
    
    ''' <summary>
    ''' The state object is fourth. Both Integers precede it, and their order is fixed only by
    ''' position.
    ''' </summary>
    Public Overloads Sub DiligenceAsync(ByVal HostName As String, ByVal Awake As Integer, ByVal Passed As Integer, ByVal userState As Object)
        If (Me.DiligenceOperationCompleted Is Nothing) Then
            ' Delegate created once per instance for Diligence completions.
            Me.DiligenceOperationCompleted = AddressOf Me.OnDiligenceOperationCompleted
        End If
        ' The same three-element array as the synchronous call.
        Me.InvokeAsync("Diligence", New Object() {HostName, Awake, Passed}, Me.DiligenceOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for DiligenceAsync.
    ''' </summary>
    Private Sub OnDiligenceOperationCompleted(ByVal arg As Object)
        If (Not (Me.DiligenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' DiligenceCompletedEventArgs converts element 0 to Boolean when Result is read.
            RaiseEvent DiligenceCompleted(Me, New DiligenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' CalculateETA sends IDStructure and IDHost as Doubles and reads the reply as text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CalculateETA", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CalculateETA(ByVal IDStructure As Double, ByVal IDHost As Double) As String
        ' As with the route call, the structure ID comes before the host ID, and a swap
        ' compiles without complaint.
        Dim results() As Object = Me.Invoke("CalculateETA", New Object() {IDStructure, IDHost})
        ' Element 0 converted to String, giving Nothing when the reply carried no value.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' No-state asynchronous ETA request.
    ''' </summary>
    Public Overloads Sub CalculateETAAsync(ByVal IDStructure As Double, ByVal IDHost As Double)
        ' Forwards with Nothing as state, keeping the structure ID first.
        Me.CalculateETAAsync(IDStructure, IDHost, Nothing)
    End Sub
    
    ''' <summary>
    ''' State object overload. The state is the only way a handler can tell which structure and host
    ''' pair a reply answers.
    ''' </summary>
    Public Overloads Sub CalculateETAAsync(ByVal IDStructure As Double, ByVal IDHost As Double, ByVal userState As Object)
        If (Me.CalculateETAOperationCompleted Is Nothing) Then
            ' The callback delegate is created on first use for this operation.
            Me.CalculateETAOperationCompleted = AddressOf Me.OnCalculateETAOperationCompleted
        End If
        ' The same two-element array as the synchronous CalculateETA.
        Me.InvokeAsync("CalculateETA", New Object() {IDStructure, IDHost}, Me.CalculateETAOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for CalculateETAAsync.
    ''' </summary>
    Private Sub OnCalculateETAOperationCompleted(ByVal arg As Object)
        If (Not (Me.CalculateETACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' CalculateETACompletedEventArgs reads element 0 as text through Result.
            RaiseEvent CalculateETACompleted(Me, New CalculateETACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Cancels only the pending call that was started with this same userState object. Give
    ''' each concurrent call its own state object if it has to be cancelled on its own.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' The base method is protected, so this Public Shadows wrapper is what exposes
        ' cancellation to callers. It adds no logic of its own.
        MyBase.CancelAsync(userState)
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' An absent URL returns False here, before Uri parsing could throw.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            ' False means no URL to test.
            Return false
        End If
        ' New Uri throws UriFormatException for a relative or malformed address, so this check
        ' expects an absolute URL.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            ' Local host on a high port.
            Return true
        End If
        ' Any other host, or a port below 1024.
        Return false
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class VehicleBrandsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply array exactly as it was passed in; only element 0 is ever read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Declared Friend, so only code in this assembly, such as a completion handler, can build
    ''' these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState go to the base class, which answers for them later. Only
        ' the reply array is kept here.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference as passed, without copying, so the array the base class
        ' filled is the one Result reads.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is read-only and recomputed on each access: every read reruns the check and the cast,
    ''' and nothing is cached.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' This must run before the array is read. It throws InvalidOperationException when
            ' the call was cancelled, and a TargetInvocationException wrapping Error when the
            ' call failed, so element 0 is read only after a successful call.
            Me.RaiseExceptionIfNecessary
            ' Element 0 is the string the service returned. The cast gives Nothing if that
            ' element is Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class VehicleTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reference to the reply array; element 0 is the returned value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called only from code in this assembly. Error set here means the call failed, and Result
    ''' must not be relied on.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, cancel flag and state object; UserState stays readable
        ' even when the call failed.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference; no copy is taken.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading Error and Cancelled first avoids exceptions, because Result throws in either case.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' The same rule holds here: the check comes first, so a cancelled or failed call
            ' throws instead of indexing the array.
            Me.RaiseExceptionIfNecessary
            ' Under the VB conversion rules, a non-string value in element 0 becomes its text: a
            ' boxed True gives "True", and a boxed 7 gives "7".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class VehicleColoursCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the deserialized reply array for this completion.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base constructor records whether the call was cancelled; that flag drives the check in
    ''' Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Assigned once here and never replaced, so every read of Result sees the same array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' When both Error and Cancelled are set, the error is reported, because the base check tests
    ''' Error before Cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' As above, reading Result after a cancel or failure throws rather than returning
            ' a value.
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String; Nothing stays Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlIncludeAttribute(GetType(TaskOfString)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Task
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class TaskOfString
    Inherits Task
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub VehicleBrandsCompletedEventHandler(ByVal sender As Object, ByVal e As VehicleBrandsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub VehicleTypesCompletedEventHandler(ByVal sender As Object, ByVal e As VehicleTypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub VehicleColoursCompletedEventHandler(ByVal sender As Object, ByVal e As VehicleColoursCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub GetBulletinsCompletedEventHandler(ByVal sender As Object, ByVal e As GetBulletinsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RealtimeFindCompletedEventHandler(ByVal sender As Object, ByVal e As RealtimeFindCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ExportDarkNetCompletedEventHandler(ByVal sender As Object, ByVal e As ExportDarkNetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckBulletinsCompletedEventHandler(ByVal sender As Object, ByVal e As CheckBulletinsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckBulletinsExCompletedEventHandler(ByVal sender As Object, ByVal e As CheckBulletinsExCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub GetAlertsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAlertsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ClearAlertCompletedEventHandler(ByVal sender As Object, ByVal e As ClearAlertCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub BulletinCompletedEventHandler(ByVal sender As Object, ByVal e As BulletinCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub PanicExCompletedEventHandler(ByVal sender As Object, ByVal e As PanicExCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RenderReportCompletedEventHandler(ByVal sender As Object, ByVal e As RenderReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RenderReportExCompletedEventHandler(ByVal sender As Object, ByVal e As RenderReportExCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiloCallbackCompletedEventHandler(ByVal sender As Object, ByVal e As SiloCallbackCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiloServiceRequestCompletedEventHandler(ByVal sender As Object, ByVal e As SiloServiceRequestCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiloRoadsideCompletedEventHandler(ByVal sender As Object, ByVal e As SiloRoadsideCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiloBuyCompletedEventHandler(ByVal sender As Object, ByVal e As SiloBuyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiloLocationCompletedEventHandler(ByVal sender As Object, ByVal e As SiloLocationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiloActionsCompletedEventHandler(ByVal sender As Object, ByVal e As SiloActionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiloBuyOptionsCompletedEventHandler(ByVal sender As Object, ByVal e As SiloBuyOptionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckWorkCompletedEventHandler(ByVal sender As Object, ByVal e As CheckWorkCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckActiveWorkCompletedEventHandler(ByVal sender As Object, ByVal e As CheckActiveWorkCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub GetDiaryCompletedEventHandler(ByVal sender As Object, ByVal e As GetDiaryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub GetWorkCompletedEventHandler(ByVal sender As Object, ByVal e As GetWorkCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckTasksCompletedEventHandler(ByVal sender As Object, ByVal e As CheckTasksCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub EndTasksCompletedEventHandler(ByVal sender As Object, ByVal e As EndTasksCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub WorkSaveDiaryCompletedEventHandler(ByVal sender As Object, ByVal e As WorkSaveDiaryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub WorkSaveOutcomeCompletedEventHandler(ByVal sender As Object, ByVal e As WorkSaveOutcomeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiteAlarmsCompletedEventHandler(ByVal sender As Object, ByVal e As SiteAlarmsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AlarmSitesCompletedEventHandler(ByVal sender As Object, ByVal e As AlarmSitesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub GetAlertCompletedEventHandler(ByVal sender As Object, ByVal e As GetAlertCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckDataCompletedEventHandler(ByVal sender As Object, ByVal e As CheckDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ModulesCompletedEventHandler(ByVal sender As Object, ByVal e As ModulesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub LessonsCompletedEventHandler(ByVal sender As Object, ByVal e As LessonsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub TestsCompletedEventHandler(ByVal sender As Object, ByVal e As TestsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub InstructionsCompletedEventHandler(ByVal sender As Object, ByVal e As InstructionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ManagersCompletedEventHandler(ByVal sender As Object, ByVal e As ManagersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub MyTasksCompletedEventHandler(ByVal sender As Object, ByVal e As MyTasksCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub TaskDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As TaskDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ChecklistSectionsCompletedEventHandler(ByVal sender As Object, ByVal e As ChecklistSectionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub MenuSectionsCompletedEventHandler(ByVal sender As Object, ByVal e As MenuSectionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub DishesCompletedEventHandler(ByVal sender As Object, ByVal e As DishesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ListOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As ListOrdersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ListStoresCompletedEventHandler(ByVal sender As Object, ByVal e As ListStoresCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub OrderDishCompletedEventHandler(ByVal sender As Object, ByVal e As OrderDishCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OrderDishCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for the OrderDish completion; only element 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope keeps construction inside this assembly; handlers outside receive instances but
    ''' cannot create them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference handed in by the completion callback.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The TargetInvocationException thrown on failure carries the original failure as its
    ''' InnerException, so a catch here should look there for the cause.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts element 0 to String under the VB conversion rules.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ChecklistQuestionsCompletedEventHandler(ByVal sender As Object, ByVal e As ChecklistQuestionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ChecklistQuestionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for the ChecklistQuestions completion.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Error and UserState are passed to the base class unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read Result only after checking e.Error and e.Cancelled; otherwise the handler itself
    ''' throws.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 holds the returned text, or Nothing when the reply had no value.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub StoreProximityCompletedEventHandler(ByVal sender As Object, ByVal e As StoreProximityCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class StoreProximityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply values for StoreProximity; index 0 is the return value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Each completion gets its own instance, so one handler cannot see another call's array
    ''' through this object.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference kept as passed, not copied.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Cancelled calls throw InvalidOperationException here instead of returning a value.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AnswerQuestionCompletedEventHandler(ByVal sender As Object, ByVal e As AnswerQuestionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AnswerQuestionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array of an AnswerQuestion call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor only stores; no conversion or validation happens until Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference to the array supplied by the completion callback.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read repeats the failure check, so a handler that reads Result twice gets the same
    ''' exception twice on a failed call.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts element 0 to String; a boxed number would come back as its text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AnswerPhotoCompletedEventHandler(ByVal sender As Object, ByVal e As AnswerPhotoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AnswerPhotoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for AnswerPhoto; element 0 is the returned text.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor; the exception argument becomes the Error property callers test.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array without copying it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A failed call throws TargetInvocationException from this getter; the reply array is left
    ''' untouched.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String, Nothing staying Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub GetRecipeCompletedEventHandler(ByVal sender As Object, ByVal e As GetRecipeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetRecipeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for GetRecipe.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Cancelled is fixed here and cannot change afterwards, so the check in Result gives the same
    ''' answer on every read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference assignment only.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Test e.Error and e.Cancelled first; both are readable without throwing, unlike Result.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ListObservationsCompletedEventHandler(ByVal sender As Object, ByVal e As ListObservationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ListObservationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the ListObservations reply values.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly can build these arguments, normally from a completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the passed array for Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The check runs before the array is touched, so a failed call whose array holds nothing
    ''' usable is never indexed.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String; the conversion is done anew on each read.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub GetIngredientsCompletedEventHandler(ByVal sender As Object, ByVal e As GetIngredientsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetIngredientsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for GetIngredients.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Error, Cancelled and UserState pass straight to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored reference, shared with whoever created the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading Result on a cancelled call throws InvalidOperationException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String; Nothing when the reply carried no value.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub GetInstructionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetInstructionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetInstructionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for GetInstructions; only element 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor used by the completion path.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference stored as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' When a call both failed and was cancelled, the failure wins, since the base check looks at
    ''' Error first.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub DigitisePhotoCompletedEventHandler(ByVal sender As Object, ByVal e As DigitisePhotoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DigitisePhotoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for DigitisePhoto.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The state object handed in here is what the caller passed to the asynchronous method,
    ''' returned unchanged as UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Getter that validates the call before returning the text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as String; a boxed Boolean would read as "True" or "False".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub DigitiseFileCompletedEventHandler(ByVal sender As Object, ByVal e As DigitiseFileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DigitiseFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for DigitiseFile.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds the completion arguments; nothing is read from the array yet.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws instead of returning when the call failed or was cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SaveObservationCompletedEventHandler(ByVal sender As Object, ByVal e As SaveObservationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveObservationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the SaveObservation reply values.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception argument, when set, later surfaces as the InnerException of the error Result
    ''' throws.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array as given.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read rechecks the call's outcome, then reads element 0.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String; Nothing stays Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ObservationPhotoCompletedEventHandler(ByVal sender As Object, ByVal e As ObservationPhotoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ObservationPhotoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for ObservationPhoto.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope limits construction to this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference kept, not cloned.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check e.Error before reading this, or the handler will throw on a failed call.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts element 0 to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RegisterTaskCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterTaskCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RegisterTaskCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for RegisterTask.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class keeps Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validation first, then the cast; the order keeps a failed call from being indexed.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub FinishTaskExCompletedEventHandler(ByVal sender As Object, ByVal e As FinishTaskExCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class FinishTaskExCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for FinishTaskEx; index 0 is the returned value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for the completion path.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Cancelled calls throw InvalidOperationException here.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String under the VB rules.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub FinishTaskCompletedEventHandler(ByVal sender As Object, ByVal e As FinishTaskCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class FinishTaskCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for FinishTask, kept apart from the FinishTaskEx arguments.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Receives the same kind of base completion data as the other argument types.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the passed array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws TargetInvocationException wrapping Error when the call failed.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub TaskAdministrationCompletedEventHandler(ByVal sender As Object, ByVal e As TaskAdministrationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TaskAdministrationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the TaskAdministration reply values.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly can construct these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' UserState stays readable even when this getter would throw.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String, or Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CellCompletedEventHandler(ByVal sender As Object, ByVal e As CellCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CellCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for Cell.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The error, cancel flag and state are fixed here for the life of the object.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference assignment.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecks the outcome on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub PositionCompletedEventHandler(ByVal sender As Object, ByVal e As PositionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PositionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for Position; the result is text, not numbers.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A handler wanting numbers must parse this text itself; the getter only validates and
    ''' converts to String.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AssetPositionCompletedEventHandler(ByVal sender As Object, ByVal e As AssetPositionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AssetPositionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for AssetPosition.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passes completion status to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when the call failed or was cancelled; otherwise returns the text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SetMonitorCompletedEventHandler(ByVal sender As Object, ByVal e As SetMonitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetMonitorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the SetMonitor reply values.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope; built by the completion path.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference unchanged.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading Error first tells a handler why the call failed without catching an exception.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub QuickSiteCompletedEventHandler(ByVal sender As Object, ByVal e As QuickSiteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class QuickSiteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for QuickSite.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class stores Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array reference kept.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validation precedes the read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String; Nothing if the reply had none.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SynapseNameCompletedEventHandler(ByVal sender As Object, ByVal e As SynapseNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SynapseNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for SynapseName.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, used only within this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A cancelled call throws InvalidOperationException here.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SynapseSitesCompletedEventHandler(ByVal sender As Object, ByVal e As SynapseSitesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SynapseSitesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for SynapseSites.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion data is fixed at construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference stored, not copied.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read reruns the check and the conversion.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub QuickDevicesCompletedEventHandler(ByVal sender As Object, ByVal e As QuickDevicesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class QuickDevicesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for QuickDevices.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for completion arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws TargetInvocationException when Error is set; its InnerException is the original
    ''' failure.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ObservationCompletedEventHandler(ByVal sender As Object, ByVal e As ObservationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ObservationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for Observation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class keeps the state object the caller supplied.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Test Cancelled before reading, since a cancelled call throws here.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ObservedPhotoCompletedEventHandler(ByVal sender As Object, ByVal e As ObservedPhotoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ObservedPhotoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the ObservedPhoto reply values.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The outcome is checked before element 0 is read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub JobcardSignatureCompletedEventHandler(ByVal sender As Object, ByVal e As JobcardSignatureCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class JobcardSignatureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for JobcardSignature.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Error, Cancelled and UserState handed to the base constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Failed or cancelled calls throw from this getter.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RequestQuoteCompletedEventHandler(ByVal sender As Object, ByVal e As RequestQuoteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RequestQuoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for RequestQuote.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on every read; nothing is cached.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String, Nothing staying Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CommandCompletedEventHandler(ByVal sender As Object, ByVal e As CommandCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CommandCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for Command.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion status goes to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference assignment only.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when Error or Cancelled is set, Error taking precedence.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub TimesheetCompletedEventHandler(ByVal sender As Object, ByVal e As TimesheetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TimesheetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Timesheet reply values.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly builds these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validates, then converts the reply to text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ActiveIssuesCompletedEventHandler(ByVal sender As Object, ByVal e As ActiveIssuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ActiveIssuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for ActiveIssues.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for completions.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the passed array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading e.Error first avoids the exception this getter throws on failure.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SignoffIssuesCompletedEventHandler(ByVal sender As Object, ByVal e As SignoffIssuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SignoffIssuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for SignoffIssues.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class stores the completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference kept.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A cancelled call throws InvalidOperationException here.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub TeamsCompletedEventHandler(ByVal sender As Object, ByVal e As TeamsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TeamsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for Teams.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check first, then read element 0.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub JobcardsCompletedEventHandler(ByVal sender As Object, ByVal e As JobcardsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class JobcardsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Jobcards reply values.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor stores; all checking is deferred to Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws TargetInvocationException wrapping the failure.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ResolutionSymptomsCompletedEventHandler(ByVal sender As Object, ByVal e As ResolutionSymptomsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ResolutionSymptomsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for ResolutionSymptoms.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecks the outcome on each read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub PartTypesCompletedEventHandler(ByVal sender As Object, ByVal e As PartTypesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PartTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for PartTypes.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion data handed to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Failed or cancelled calls throw rather than return Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AssetDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As AssetDetailsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AssetDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for AssetDetails.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference stored as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' UserState stays available even when this getter throws.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SaveDiaryCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDiaryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveDiaryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the SaveDiary reply values.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validation precedes the cast.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SaveCommentCompletedEventHandler(ByVal sender As Object, ByVal e As SaveCommentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveCommentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for SaveComment.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class records Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws InvalidOperationException for a cancelled call.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RetrieveCommentCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveCommentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RetrieveCommentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for RetrieveComment.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check e.Error before reading this.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String, or Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub PartStokSelectionsCompletedEventHandler(ByVal sender As Object, ByVal e As PartStokSelectionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PartStokSelectionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for PartStokSelections.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructor for the completion path.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when the call did not finish cleanly.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub PartStokSaveCompletedEventHandler(ByVal sender As Object, ByVal e As PartStokSaveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub PartSaveCompletedEventHandler(ByVal sender As Object, ByVal e As PartSaveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RequestToCloseJobcardCompletedEventHandler(ByVal sender As Object, ByVal e As RequestToCloseJobcardCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AdviceCompletedEventHandler(ByVal sender As Object, ByVal e As AdviceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AssetDetailsQrScanCompletedEventHandler(ByVal sender As Object, ByVal e As AssetDetailsQrScanCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub JobcardPhotoAlocationCompletedEventHandler(ByVal sender As Object, ByVal e As JobcardPhotoAlocationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ResolutionSaveCompletedEventHandler(ByVal sender As Object, ByVal e As ResolutionSaveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ResolutionSolutionsCompletedEventHandler(ByVal sender As Object, ByVal e As ResolutionSolutionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub MyJobcardsCompletedEventHandler(ByVal sender As Object, ByVal e As MyJobcardsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ChecklistCompletedEventHandler(ByVal sender As Object, ByVal e As ChecklistCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub EnrollCompletedEventHandler(ByVal sender As Object, ByVal e As EnrollCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub HandheldLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As HandheldLicenseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub HuntingRegisterCompletedEventHandler(ByVal sender As Object, ByVal e As HuntingRegisterCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub MetaDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As MetaDocumentsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub LogActivityCompletedEventHandler(ByVal sender As Object, ByVal e As LogActivityCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiteEPMNameCompletedEventHandler(ByVal sender As Object, ByVal e As SiteEPMNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CaptureTypesCompletedEventHandler(ByVal sender As Object, ByVal e As CaptureTypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub EntityTypesCompletedEventHandler(ByVal sender As Object, ByVal e As EntityTypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CapturePointsCompletedEventHandler(ByVal sender As Object, ByVal e As CapturePointsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CapturePointDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As CapturePointDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CapturePersonCompletedEventHandler(ByVal sender As Object, ByVal e As CapturePersonCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CaptureCompletedEventHandler(ByVal sender As Object, ByVal e As CaptureCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CaptureAnswerCompletedEventHandler(ByVal sender As Object, ByVal e As CaptureAnswerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidSitesCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidSitesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidPlantsCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidPlantsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidObservationTypesCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidObservationTypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidObservationClassesCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidObservationClassesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidAssessmentsCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidAssessmentsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidUsersCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidUsersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidPrivilegesCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidPrivilegesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidLeaveCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidLeaveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidPersonsCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidPersonsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidAttendanceCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidAttendanceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidObservationsCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidObservationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidLogsCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidLogsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidLicenseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidCapturePointsCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidCapturePointsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidJobcardsCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidJobcardsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidJobcardsUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidJobcardsUpdateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidWasteCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidWasteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidCapturesCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidCapturesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidCaptureDataCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidCaptureDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidStatsCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidStatsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AndroidStatsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the AndroidStats reply values.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference kept as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecks the outcome on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidSiteDiaryCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidSiteDiaryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AndroidSiteDiaryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for AndroidSiteDiary.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion data goes to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Failed calls throw TargetInvocationException here.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidAnswersCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidAnswersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AndroidAnswersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for AndroidAnswers.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validation comes before the read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AndroidAnswersPhotosCompletedEventHandler(ByVal sender As Object, ByVal e As AndroidAnswersPhotosCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AndroidAnswersPhotosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for AndroidAnswersPhotos.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A cancelled call throws InvalidOperationException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckPlateAsyncCompletedEventHandler(ByVal sender As Object, ByVal e As CheckPlateAsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CheckPlateAsyncCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for CheckPlateAsync; element 0 holds a deserialized object, not text.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor; Error set here means Result will throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns a TaskOfString object. Task carries an XmlInclude for TaskOfString, so the
    ''' serializer can also read a TaskOfString where a Task is declared.
    ''' </summary>
    Public ReadOnly Property Result() As TaskOfString
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast succeeds for a TaskOfString or Nothing. A plain Task or any other object in
            ' element 0 throws InvalidCastException.
            Return CType(Me.results(0),TaskOfString)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub TrapsCompletedEventHandler(ByVal sender As Object, ByVal e As TrapsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TrapsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for Traps.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class keeps the completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Checks the outcome first, then returns text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RegisterPersonCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterPersonCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RegisterPersonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for RegisterPerson.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when Error or Cancelled is set.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RegisterPersonDoneCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterPersonDoneCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RegisterPersonDoneCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for RegisterPersonDone.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly builds these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub DarkDatabaseCompletedEventHandler(ByVal sender As Object, ByVal e As DarkDatabaseCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DarkDatabaseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for DarkDatabase.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Failed calls throw TargetInvocationException with the original error inside.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ceoSubmitCompletedEventHandler(ByVal sender As Object, ByVal e As ceoSubmitCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ceoSubmitCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for ceoSubmit.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion status is passed to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws InvalidOperationException when cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub idemCompletedEventHandler(ByVal sender As Object, ByVal e As idemCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class idemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for idem; element 0 is read as a number.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns a Double after the usual check.
    ''' </summary>
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            ' CType of Nothing to Double gives 0, so an empty reply reads as 0. A boxed Integer
            ' such as 5 widens to 5.0.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SitesCompletedEventHandler(ByVal sender As Object, ByVal e As SitesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SitesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for Sites.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validates before reading.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub MySitesCompletedEventHandler(ByVal sender As Object, ByVal e As MySitesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MySitesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for MySites.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference kept.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when the call failed or was cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ObservationSitesCompletedEventHandler(ByVal sender As Object, ByVal e As ObservationSitesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ObservationSitesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for ObservationSites.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class keeps Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecks on each read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AssetSitesCompletedEventHandler(ByVal sender As Object, ByVal e As AssetSitesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AssetSitesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for AssetSites.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check e.Error first to avoid the exception.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SectionsCompletedEventHandler(ByVal sender As Object, ByVal e As SectionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SectionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for Sections.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly builds these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A cancelled call throws InvalidOperationException here.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub QuestionsCompletedEventHandler(ByVal sender As Object, ByVal e As QuestionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class QuestionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for Questions.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validation before the cast.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AnswerCompletedEventHandler(ByVal sender As Object, ByVal e As AnswerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AnswerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for Answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion data handed to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Failed calls throw from this getter.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SaveAnswerPhotoCompletedEventHandler(ByVal sender As Object, ByVal e As SaveAnswerPhotoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveAnswerPhotoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for SaveAnswerPhoto.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SaveObservationPhotoCompletedEventHandler(ByVal sender As Object, ByVal e As SaveObservationPhotoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveObservationPhotoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for SaveObservationPhoto.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when Error or Cancelled is set.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CreateEnrollmentFolderCompletedEventHandler(ByVal sender As Object, ByVal e As CreateEnrollmentFolderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateEnrollmentFolderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for CreateEnrollmentFolder.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Checks the outcome, then returns the text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ManageAssetCompletedEventHandler(ByVal sender As Object, ByVal e As ManageAssetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ManageAssetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for ManageAsset; this operation returns text.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class keeps the completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference kept as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on failure or cancellation.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AssetManageCompletedEventHandler(ByVal sender As Object, ByVal e As AssetManageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AssetManageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for AssetManage; unlike ManageAsset, element 0 is read as a number.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns a Double after the check.
    ''' </summary>
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            ' A missing value reads as 0, the same as a returned 0.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ManageMembershipCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub VerifyMembershipCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyMembershipCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class VerifyMembershipCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for VerifyMembership.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly builds these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Double result, validated first.
    ''' </summary>
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 unboxed to Double. Nothing gives 0, and a boxed Integer widens exactly.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AssetIssueCompletedEventHandler(ByVal sender As Object, ByVal e As AssetIssueCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AssetIssueCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for AssetIssue.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws before returning the Double when the call failed.
    ''' </summary>
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to Double; Nothing reads as 0.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RegisterEventCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterEventCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RegisterEventCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for RegisterEvent; element 0 is read as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion status goes to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Boolean Result after the check. False cannot be told apart from a reply with no value.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Under the VB rules, Nothing converts to False, any nonzero number to True, and the
            ' text "True" to True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub mobileAnswerCompletedEventHandler(ByVal sender As Object, ByVal e As mobileAnswerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mobileAnswerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for mobileAnswer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub mobileAssessmentCompletedEventHandler(ByVal sender As Object, ByVal e As mobileAssessmentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mobileAssessmentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for mobileAssessment.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when cancelled or failed.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub mobileGetUsersCompletedEventHandler(ByVal sender As Object, ByVal e As mobileGetUsersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mobileGetUsersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for mobileGetUsers.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validation before the read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub mobileGetAssessmentsCompletedEventHandler(ByVal sender As Object, ByVal e As mobileGetAssessmentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mobileGetAssessmentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for mobileGetAssessments.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class keeps the completion data.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check e.Error and e.Cancelled first.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AssessmentsCompletedEventHandler(ByVal sender As Object, ByVal e As AssessmentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AssessmentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for Assessments.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference stored as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws TargetInvocationException on failure.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ScheduleAssessmentCompletedEventHandler(ByVal sender As Object, ByVal e As ScheduleAssessmentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ScheduleAssessmentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for ScheduleAssessment.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly builds these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A cancelled call throws InvalidOperationException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SpecificSitesCompletedEventHandler(ByVal sender As Object, ByVal e As SpecificSitesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SpecificSitesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for SpecificSites.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on each read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub mobileGetAnswersCompletedEventHandler(ByVal sender As Object, ByVal e As mobileGetAnswersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mobileGetAnswersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for mobileGetAnswers.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion data is passed to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when the call did not finish cleanly.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub mobilePictureCompletedEventHandler(ByVal sender As Object, ByVal e As mobilePictureCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mobilePictureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for mobilePicture; the result is text.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validates, then returns text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub EPMCompletedEventHandler(ByVal sender As Object, ByVal e As EPMCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class EPMCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for EPM.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on failure or cancellation.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub EPMIssuesClearCompletedEventHandler(ByVal sender As Object, ByVal e As EPMIssuesClearCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class EPMIssuesClearCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for EPMIssuesClear.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub EPMIssuesCompletedEventHandler(ByVal sender As Object, ByVal e As EPMIssuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class EPMIssuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for EPMIssues.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class records Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check e.Error first to avoid the exception.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub EPMIssueDiaryCompletedEventHandler(ByVal sender As Object, ByVal e As EPMIssueDiaryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class EPMIssueDiaryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for EPMIssueDiary.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws InvalidOperationException when cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub MaestroIssuesCompletedEventHandler(ByVal sender As Object, ByVal e As MaestroIssuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MaestroIssuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for MaestroIssues.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly builds these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validation before the cast.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AlarmTypesCompletedEventHandler(ByVal sender As Object, ByVal e As AlarmTypesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AlarmTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for AlarmTypes.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when Error is set, wrapping it.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AckCompletedEventHandler(ByVal sender As Object, ByVal e As AckCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AckCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for Ack.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion status goes to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AckIssueCompletedEventHandler(ByVal sender As Object, ByVal e As AckIssueCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AssessCompletedEventHandler(ByVal sender As Object, ByVal e As AssessCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AssessExCompletedEventHandler(ByVal sender As Object, ByVal e As AssessExCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub MySynapseCompletedEventHandler(ByVal sender As Object, ByVal e As MySynapseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AlertsInVicinityCompletedEventHandler(ByVal sender As Object, ByVal e As AlertsInVicinityCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckPlateCompletedEventHandler(ByVal sender As Object, ByVal e As CheckPlateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SignalBufferCompletedEventHandler(ByVal sender As Object, ByVal e As SignalBufferCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub IncidentTypesCompletedEventHandler(ByVal sender As Object, ByVal e As IncidentTypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub MeasurementValuesCompletedEventHandler(ByVal sender As Object, ByVal e As MeasurementValuesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub WebRevrensSelectionCompletedEventHandler(ByVal sender As Object, ByVal e As WebRevrensSelectionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SynapsesCompletedEventHandler(ByVal sender As Object, ByVal e As SynapsesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub WifiLocationCompletedEventHandler(ByVal sender As Object, ByVal e As WifiLocationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub NotificationsClearCompletedEventHandler(ByVal sender As Object, ByVal e As NotificationsClearCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ManageScanCompletedEventHandler(ByVal sender As Object, ByVal e As ManageScanCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SnitchLiveCompletedEventHandler(ByVal sender As Object, ByVal e As SnitchLiveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SnitchesCompletedEventHandler(ByVal sender As Object, ByVal e As SnitchesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SnitchUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As SnitchUpdateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SnitchSetLiveCompletedEventHandler(ByVal sender As Object, ByVal e As SnitchSetLiveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SSPAssetsCompletedEventHandler(ByVal sender As Object, ByVal e As SSPAssetsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SSPSitesCompletedEventHandler(ByVal sender As Object, ByVal e As SSPSitesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ManagerReportsCompletedEventHandler(ByVal sender As Object, ByVal e As ManagerReportsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ManagerDisciplinesCompletedEventHandler(ByVal sender As Object, ByVal e As ManagerDisciplinesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ManagerSitesCompletedEventHandler(ByVal sender As Object, ByVal e As ManagerSitesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ManagerDataCompletedEventHandler(ByVal sender As Object, ByVal e As ManagerDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub EPMSitesCompletedEventHandler(ByVal sender As Object, ByVal e As EPMSitesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SSPSiteIDCompletedEventHandler(ByVal sender As Object, ByVal e As SSPSiteIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SSPSiteStatsCompletedEventHandler(ByVal sender As Object, ByVal e As SSPSiteStatsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SSPDiagnosticsCompletedEventHandler(ByVal sender As Object, ByVal e As SSPDiagnosticsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SSPStatsCompletedEventHandler(ByVal sender As Object, ByVal e As SSPStatsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub TestModeCompletedEventHandler(ByVal sender As Object, ByVal e As TestModeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub TestResultsCompletedEventHandler(ByVal sender As Object, ByVal e As TestResultsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ProjectsCompletedEventHandler(ByVal sender As Object, ByVal e As ProjectsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub WantedCompletedEventHandler(ByVal sender As Object, ByVal e As WantedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub WantedExCompletedEventHandler(ByVal sender As Object, ByVal e As WantedExCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RegisterAlarmCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterAlarmCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AssetClassesCompletedEventHandler(ByVal sender As Object, ByVal e As AssetClassesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub DevicesCompletedEventHandler(ByVal sender As Object, ByVal e As DevicesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ConditionsCompletedEventHandler(ByVal sender As Object, ByVal e As ConditionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub LicenseCompletedEventHandler(ByVal sender As Object, ByVal e As LicenseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As CheckLicenseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiloReportCompletedEventHandler(ByVal sender As Object, ByVal e As SiloReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub LoginCompletedEventHandler(ByVal sender As Object, ByVal e As LoginCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub LoginExCompletedEventHandler(ByVal sender As Object, ByVal e As LoginExCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class LoginExCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for LoginEx.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when the call failed or was cancelled, so a failed login shows up as an exception
    ''' here, not as an empty Result.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ViewReportCompletedEventHandler(ByVal sender As Object, ByVal e As ViewReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ViewReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for ViewReport.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validates before reading.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub xTestDatabaseCompletedEventHandler(ByVal sender As Object, ByVal e As xTestDatabaseCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class xTestDatabaseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for xTestDatabase.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on failure or cancellation.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub FetchRecordsCompletedEventHandler(ByVal sender As Object, ByVal e As FetchRecordsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class FetchRecordsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for FetchRecords.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class keeps the completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on each read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ExecuteCommandCompletedEventHandler(ByVal sender As Object, ByVal e As ExecuteCommandCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ExecuteCommandCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for ExecuteCommand.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check e.Error first.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ExecuteCommandSiloCompletedEventHandler(ByVal sender As Object, ByVal e As ExecuteCommandSiloCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ExecuteCommandSiloCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for ExecuteCommandSilo.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly builds these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws InvalidOperationException when cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub OpenFileCompletedEventHandler(ByVal sender As Object, ByVal e As OpenFileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OpenFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for OpenFile. Unlike most, it is read at two positions: element 0 and element 1.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor; the exception argument becomes Error, not the Exception property below.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The file content as a byte array, read after the usual check.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast returns the array held in results, so a handler that changes its bytes
            ' changes what later readers of Result see. Nothing stays Nothing.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
    
    ''' <summary>
    ''' A second reply value, as text. It is separate from Error, which alone reports a failed call,
    ''' and reading it on a failed call throws just as Result does.
    ''' </summary>
    Public ReadOnly Property Exception() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads element 1, so the array must hold at least two entries; with only one, this
            ' throws IndexOutOfRangeException.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ManageDocumentVersionCompletedEventHandler(ByVal sender As Object, ByVal e As ManageDocumentVersionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ManageDocumentVersionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for ManageDocumentVersion.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validates, then returns text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ExecuteAlgorithmCompletedEventHandler(ByVal sender As Object, ByVal e As ExecuteAlgorithmCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ExecuteAlgorithmCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for ExecuteAlgorithm; element 0 is returned untyped.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is Object, so callers must test its run-time type before using it.
    ''' </summary>
    Public ReadOnly Property Result() As Object
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to Object performs no conversion; element 0 is returned as it stands, Nothing
            ' included.
            Return CType(Me.results(0),Object)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub UpdateFileCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateFileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UpdateFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for UpdateFile.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on failure or cancellation.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SavePhotoCompletedEventHandler(ByVal sender As Object, ByVal e As SavePhotoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SavePhotoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for SavePhoto.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class records the completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SaveLogCompletedEventHandler(ByVal sender As Object, ByVal e As SaveLogCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveLogCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for SaveLog.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check e.Cancelled first, since a cancelled call throws here.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SaveHuntCompletedEventHandler(ByVal sender As Object, ByVal e As SaveHuntCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveHuntCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for SaveHunt.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly builds these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws TargetInvocationException on failure.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SaveHuntExCompletedEventHandler(ByVal sender As Object, ByVal e As SaveHuntExCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveHuntExCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for SaveHuntEx, kept apart from SaveHunt's arguments.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validation before the read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SaveForAnalysisCompletedEventHandler(ByVal sender As Object, ByVal e As SaveForAnalysisCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveForAnalysisCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for SaveForAnalysis.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion data goes to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on each read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SaveFileCompletedEventHandler(ByVal sender As Object, ByVal e As SaveFileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for SaveFile.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when cancelled or failed.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ManageFileCompletedEventHandler(ByVal sender As Object, ByVal e As ManageFileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ManageFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for ManageFile.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validates first.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub DeployReportCompletedEventHandler(ByVal sender As Object, ByVal e As DeployReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DeployReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for DeployReport.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on failure, wrapping Error.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub mobileFetchRecordsCompletedEventHandler(ByVal sender As Object, ByVal e As mobileFetchRecordsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mobileFetchRecordsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for mobileFetchRecords.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class keeps Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub mobileFetchAssetCompletedEventHandler(ByVal sender As Object, ByVal e As mobileFetchAssetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mobileFetchAssetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for mobileFetchAsset.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check e.Error first to avoid the exception.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub mobileFetchUsersCompletedEventHandler(ByVal sender As Object, ByVal e As mobileFetchUsersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mobileFetchUsersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for mobileFetchUsers.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly builds these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws InvalidOperationException when cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub HostPositionCompletedEventHandler(ByVal sender As Object, ByVal e As HostPositionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class HostPositionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for HostPosition; element 0 is read as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reference kept.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Boolean result after the check; a missing value and False look the same.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to Boolean; Nothing gives False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub mobileFetchListCompletedEventHandler(ByVal sender As Object, ByVal e As mobileFetchListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mobileFetchListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for mobileFetchList.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion data passed to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validates before reading.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub IdentifyHostCompletedEventHandler(ByVal sender As Object, ByVal e As IdentifyHostCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class IdentifyHostCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for IdentifyHost; element 0 is read as a number.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Double result after the usual check.
    ''' </summary>
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 unboxed to Double. A reply without a value reads as 0, so 0 cannot serve
            ' as a found identifier without other checks.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub DropFileCompletedEventHandler(ByVal sender As Object, ByVal e As DropFileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DropFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for DropFile.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on failure or cancellation.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SavePictureCompletedEventHandler(ByVal sender As Object, ByVal e As SavePictureCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SavePictureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for SavePicture.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub IssuePictureCompletedEventHandler(ByVal sender As Object, ByVal e As IssuePictureCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class IssuePictureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for IssuePicture.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class records completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check e.Error and e.Cancelled first.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub DropAssetFileCompletedEventHandler(ByVal sender As Object, ByVal e As DropAssetFileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DropAssetFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for DropAssetFile.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws when the call did not finish cleanly.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub mobileExecuteCommandCompletedEventHandler(ByVal sender As Object, ByVal e As mobileExecuteCommandCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mobileExecuteCommandCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for mobileExecuteCommand.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly builds these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validation before the cast.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SaveImageCompletedEventHandler(ByVal sender As Object, ByVal e As SaveImageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveImageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for SaveImage.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array stored as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws InvalidOperationException when cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub DownloadImageCompletedEventHandler(ByVal sender As Object, ByVal e As DownloadImageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DownloadImageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for DownloadImage; element 0 holds the image bytes.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The XML serializer reads a byte array from base64 text, so the result arrives as raw bytes,
    ''' not as an encoded string.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the array held in results itself, so changes a handler makes to its bytes
            ' are seen by later readers; a reply with no value gives Nothing.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As CheckMessagesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CheckMessagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for CheckMessages; element 0 is read as an integer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion data goes to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Integer result after the check.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Under the VB rules, Nothing gives 0, a boxed Double rounds to even (2.5 gives 2, 3.5
            ' gives 4), and a value beyond the Integer range throws OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AppStateCompletedEventHandler(ByVal sender As Object, ByVal e As AppStateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AppStateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for AppState.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Integer result; a missing value reads as 0, like a returned 0.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to Integer.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckAlarmsCompletedEventHandler(ByVal sender As Object, ByVal e As CheckAlarmsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CheckAlarmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for CheckAlarms.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly constructs these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Validates, then returns an Integer.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to Integer; Nothing gives 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CheckActiveAlarmsCompletedEventHandler(ByVal sender As Object, ByVal e As CheckActiveAlarmsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CheckActiveAlarmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for CheckActiveAlarms.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on failure or cancellation; otherwise returns an Integer.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to Integer.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RomeoCoordsCompletedEventHandler(ByVal sender As Object, ByVal e As RomeoCoordsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RomeoCoordsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for RomeoCoords; the result is text.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class keeps the completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecked on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RomeoStatusCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AckNoticeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AckAlarmCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub FetchAlarmsCompletedEventHandler(ByVal sender As Object, ByVal e As FetchAlarmsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class FetchAlarmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results array that OnFetchAlarmsOperationCompleted passes on from the base
    ''' completion arguments.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from OnFetchAlarmsOperationCompleted with the base class's Results, Error, Cancelled
    ''' and UserState, in that order.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is the one the base class filled; no copy is made.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The text FetchAlarms returned, available only when the call succeeded and was not cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub FetchActiveAlarmsCompletedEventHandler(ByVal sender As Object, ByVal e As FetchActiveAlarmsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class FetchActiveAlarmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnFetchActiveAlarmsOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built only by the FetchActiveAlarms completion callback in this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The same text the synchronous FetchActiveAlarms would return, once the check passes.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub FetchMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As FetchMessagesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class FetchMessagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnFetchMessagesOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructed by the FetchMessages completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on a failed or cancelled FetchMessagesAsync call.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub GetLocationExCompletedEventHandler(ByVal sender As Object, ByVal e As GetLocationExCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetLocationExCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnGetLocationExOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the GetLocationEx completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The text GetLocationEx returned, read after the check.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CurrentInfoCompletedEventHandler(ByVal sender As Object, ByVal e As CurrentInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CurrentInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnCurrentInfoOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the CurrentInfo completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on failure or cancellation of CurrentInfoAsync.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CurrentLongitudeCompletedEventHandler(ByVal sender As Object, ByVal e As CurrentLongitudeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CurrentLongitudeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnCurrentLongitudeOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the CurrentLongitude completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The longitude as a Double, checked first.
    ''' </summary>
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 unboxed to Double; a missing value gives 0.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CurrentLatitudeCompletedEventHandler(ByVal sender As Object, ByVal e As CurrentLatitudeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CurrentLatitudeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnCurrentLatitudeOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the CurrentLatitude completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The latitude as a Double, checked first.
    ''' </summary>
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 unboxed to Double; a missing value gives 0.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SetCommandCompletedEventHandler(ByVal sender As Object, ByVal e As SetCommandCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetCommandCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnSetCommandOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the SetCommand completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Untyped, as in the synchronous SetCommand; callers must test the run-time type.
    ''' </summary>
    Public ReadOnly Property Result() As Object
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 returned as it stands; CType to Object performs no conversion.
            Return CType(Me.results(0),Object)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub UtilisedCompletedEventHandler(ByVal sender As Object, ByVal e As UtilisedCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UtilisedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnUtilisedOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the Utilised completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on failure or cancellation of UtilisedAsync.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CalculateRouteCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateRouteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CalculateRouteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnCalculateRouteOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the CalculateRoute completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Boolean answer after the check; a missing value reads as False.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to Boolean.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub AssetStateCompletedEventHandler(ByVal sender As Object, ByVal e As AssetStateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AssetStateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnAssetStateOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the AssetState completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on a failed or cancelled AssetStateAsync call.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ClosestSiteCompletedEventHandler(ByVal sender As Object, ByVal e As ClosestSiteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ClosestSiteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnClosestSiteOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the ClosestSite completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Text result, checked first.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub ClosestSiteExCompletedEventHandler(ByVal sender As Object, ByVal e As ClosestSiteExCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ClosestSiteExCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnClosestSiteExOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the ClosestSiteEx completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Double result, checked first.
    ''' </summary>
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 unboxed to Double; Nothing gives 0.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub PanicCompletedEventHandler(ByVal sender As Object, ByVal e As PanicCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PanicCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnPanicOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the Panic completion callback; Error set here means the report failed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Boolean outcome of the Panic call, readable only after a clean finish.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to Boolean; a missing value reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub DiligenceCompletedEventHandler(ByVal sender As Object, ByVal e As DiligenceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DiligenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnDiligenceOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the Diligence completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Boolean result after the check.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to Boolean.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub CalculateETACompletedEventHandler(ByVal sender As Object, ByVal e As CalculateETACompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CalculateETACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array passed on by OnCalculateETAOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the CalculateETA completion callback.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on a failed or cancelled CalculateETAAsync call; otherwise returns the text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to String; Nothing stays Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
