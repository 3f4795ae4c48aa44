' Wraps a set of remote SOAP web-service operations as ordinary methods on a client proxy that
' inherits from SoapHttpClientProtocol. Each operation has a blocking function and two event-based
' async overloads. The blocking function serializes its arguments into a wrapped, literal SOAP
' request through Invoke and casts the first returned element to the declared type. The async
' overloads lazily store a per-operation completion callback and pass it to InvokeAsync with the
' caller's userState; that callback then turns the framework's InvokeCompletedEventArgs into typed
' event args and raises the operation's Completed event. LogActivity returns an Integer and every
' other operation here returns a String.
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
    ''' The attribute fixes the SOAP action and the request and response namespaces. Wrapped style
    ''' sends the five arguments as child elements of one LogActivity wrapper element, named after
    ''' the parameters, so renaming a parameter changes the XML the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LogActivity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LogActivity(ByVal Serial As String, ByVal IDIssue As String, ByVal Message As String, ByVal Activity As String, ByVal ModuleName As String) As Integer
        ' Invoke sends the request and blocks this thread until the response arrives or the call
        ' fails. A SOAP fault comes back as a SoapException and a transport failure as a
        ' WebException, so errors reach the caller as exceptions rather than as return values. The
        ' values in the array are matched to the method's parameters by position.
        Dim results() As Object = Me.Invoke("LogActivity", New Object() {Serial, IDIssue, Message, Activity, ModuleName})
        ' results(0) is the service's return value. Invoke returns untyped objects, so the cast is
        ' needed to give callers an Integer.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' This overload forwards Nothing as the user state. Callers that use it cannot tell
    ''' overlapping LogActivity calls apart in the completion event, or cancel one of them by key.
    ''' </summary>
    Public Overloads Sub LogActivityAsync(ByVal Serial As String, ByVal IDIssue As String, ByVal Message As String, ByVal Activity As String, ByVal ModuleName As String)
        Me.LogActivityAsync(Serial, IDIssue, Message, Activity, ModuleName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking, and the outcome arrives later through the
    ''' LogActivityCompleted event instead of a return value. userState comes back unchanged in the
    ''' event args and is the key that CancelAsync(userState) uses to cancel this particular call.
    ''' </summary>
    Public Overloads Sub LogActivityAsync(ByVal Serial As String, ByVal IDIssue As String, ByVal Message As String, ByVal Activity As String, ByVal ModuleName As String, ByVal userState As Object)
        ' The callback delegate is created on first use and then reused, so every LogActivity
        ' async call on this instance shares one delegate instead of allocating a new one each
        ' time.
        If (Me.LogActivityOperationCompleted Is Nothing) Then
            Me.LogActivityOperationCompleted = AddressOf Me.OnLogActivityOperationCompleted
        End If
        ' Uses the same operation name and argument order as the synchronous call. InvokeAsync
        ' returns at once and later calls the stored callback with the call's outcome.
        Me.InvokeAsync("LogActivity", New Object() {Serial, IDIssue, Message, Activity, ModuleName}, Me.LogActivityOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The parameter is typed Object because this method is used as a SendOrPostCallback. The
    ''' framework passes in the InvokeCompletedEventArgs it built for the finished call.
    ''' </summary>
    Private Sub OnLogActivityOperationCompleted(ByVal arg As Object)
        ' LogActivityCompletedEvent is the delegate field that VB creates behind the
        ' LogActivityCompleted event. When no handler is attached, the outcome is discarded,
        ' including any Error.
        If (Not (Me.LogActivityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState into the typed args so handlers can
            ' read the Integer result. Handlers need to check Error and Cancelled first, because a
            ' failed or cancelled call has no usable result.
            RaiseEvent LogActivityCompleted(Me, New LogActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped request with a single Site element, sent under this operation's own SOAP action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiteEPMName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiteEPMName(ByVal Site As String) As String
        ' One-element argument array whose only entry lines up with the Site parameter.
        Dim results() As Object = Me.Invoke("SiteEPMName", New Object() {Site})
        ' CType of Nothing to String gives Nothing, so callers should be ready for a null reply as
        ' well as a text one.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state, which leaves this call without a key for matching or
    ''' cancelling.
    ''' </summary>
    Public Overloads Sub SiteEPMNameAsync(ByVal Site As String)
        Me.SiteEPMNameAsync(Site, Nothing)
    End Sub
    
    ''' <summary>
    ''' The non-blocking form of SiteEPMName; its reply is delivered through SiteEPMNameCompleted.
    ''' </summary>
    Public Overloads Sub SiteEPMNameAsync(ByVal Site As String, ByVal userState As Object)
        ' Lazily creates and caches the callback shared by all SiteEPMName async calls on this
        ' instance.
        If (Me.SiteEPMNameOperationCompleted Is Nothing) Then
            Me.SiteEPMNameOperationCompleted = AddressOf Me.OnSiteEPMNameOperationCompleted
        End If
        ' The Site value and userState travel with the request, and userState comes back in the
        ' completion args.
        Me.InvokeAsync("SiteEPMName", New Object() {Site}, Me.SiteEPMNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnSiteEPMNameOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is attached; otherwise the reply and
        ' any error are discarded.
        If (Not (Me.SiteEPMNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the framework's results in the typed args that SiteEPMNameCompleted handlers
            ' receive.
            RaiseEvent SiteEPMNameCompleted(Me, New SiteEPMNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no parameters, so the wrapped request holds an empty CaptureTypes element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CaptureTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CaptureTypes() As String
        ' New Object(-1) {} is a zero-length array (upper bound -1), which tells Invoke that there
        ' are no arguments to serialize.
        Dim results() As Object = Me.Invoke("CaptureTypes", New Object(-1) {})
        ' The String reply is taken from the first result slot, as in every other operation here.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts CaptureTypes without user state, so concurrent calls cannot be told apart by key.
    ''' </summary>
    Public Overloads Sub CaptureTypesAsync()
        Me.CaptureTypesAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' The reply arrives through CaptureTypesCompleted; userState is the caller's tag for this
    ''' call.
    ''' </summary>
    Public Overloads Sub CaptureTypesAsync(ByVal userState As Object)
        ' Caches the callback the first time, so later calls reuse the same delegate.
        If (Me.CaptureTypesOperationCompleted Is Nothing) Then
            Me.CaptureTypesOperationCompleted = AddressOf Me.OnCaptureTypesOperationCompleted
        End If
        ' Passes the same empty argument array as the synchronous call.
        Me.InvokeAsync("CaptureTypes", New Object(-1) {}, Me.CaptureTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OnCaptureTypesOperationCompleted(ByVal arg As Object)
        ' Skips building event args when no handler is subscribed.
        If (Not (Me.CaptureTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises CaptureTypesCompleted with the reply, any error, the cancel flag and the
            ' caller's user state.
            RaiseEvent CaptureTypesCompleted(Me, New CaptureTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like CaptureTypes, this operation takes no parameters and returns a single String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EntityTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EntityTypes() As String
        ' The empty array means the wrapped EntityTypes element carries no children.
        Dim results() As Object = Me.Invoke("EntityTypes", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state for callers that don't track individual calls.
    ''' </summary>
    Public Overloads Sub EntityTypesAsync()
        Me.EntityTypesAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' The non-blocking variant of EntityTypes; its outcome is reported through
    ''' EntityTypesCompleted.
    ''' </summary>
    Public Overloads Sub EntityTypesAsync(ByVal userState As Object)
        ' Initialised once per instance and reused by every EntityTypes async call.
        If (Me.EntityTypesOperationCompleted Is Nothing) Then
            Me.EntityTypesOperationCompleted = AddressOf Me.OnEntityTypesOperationCompleted
        End If
        ' InvokeAsync returns at once, and the callback runs when the response arrives or the call
        ' fails.
        Me.InvokeAsync("EntityTypes", New Object(-1) {}, Me.EntityTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OnEntityTypesOperationCompleted(ByVal arg As Object)
        ' Checks the backing delegate of EntityTypesCompleted, so the event is raised only when
        ' someone listens.
        If (Not (Me.EntityTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the String reply along with Error, Cancelled and UserState.
            RaiseEvent EntityTypesCompleted(Me, New EntityTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two wrapped elements, CaptureType then IDCapture, named after the parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CapturePoints", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CapturePoints(ByVal CaptureType As String, ByVal IDCapture As String) As String
        ' Order matters. For CapturePoints("A", "7"), "A" is sent as CaptureType and "7" as
        ' IDCapture; swapping the array entries would send "7" under CaptureType.
        Dim results() As Object = Me.Invoke("CapturePoints", New Object() {CaptureType, IDCapture})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state, adding it as the third argument of the full overload.
    ''' </summary>
    Public Overloads Sub CapturePointsAsync(ByVal CaptureType As String, ByVal IDCapture As String)
        Me.CapturePointsAsync(CaptureType, IDCapture, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same two arguments as the blocking call, plus the caller's tag for matching the completion
    ''' event.
    ''' </summary>
    Public Overloads Sub CapturePointsAsync(ByVal CaptureType As String, ByVal IDCapture As String, ByVal userState As Object)
        ' Created on the first async CapturePoints call and reused after that.
        If (Me.CapturePointsOperationCompleted Is Nothing) Then
            Me.CapturePointsOperationCompleted = AddressOf Me.OnCapturePointsOperationCompleted
        End If
        ' Keeps the argument order used by the synchronous CapturePoints.
        Me.InvokeAsync("CapturePoints", New Object() {CaptureType, IDCapture}, Me.CapturePointsOperationCompleted, userState)
    End Sub
    
    Private Sub OnCapturePointsOperationCompleted(ByVal arg As Object)
        ' Raises nothing when CapturePointsCompleted has no subscribers.
        If (Not (Me.CapturePointsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Exposes the reply to handlers through CapturePointsCompletedEventArgs.
            RaiseEvent CapturePointsCompleted(Me, New CapturePointsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped request with CaptureType and Point elements, in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CapturePointDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CapturePointDetails(ByVal CaptureType As String, ByVal Point As String) As String
        ' Array position decides which element each value fills: index 0 is CaptureType and index
        ' 1 is Point.
        Dim results() As Object = Me.Invoke("CapturePointDetails", New Object() {CaptureType, Point})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state to the full overload.
    ''' </summary>
    Public Overloads Sub CapturePointDetailsAsync(ByVal CaptureType As String, ByVal Point As String)
        Me.CapturePointDetailsAsync(CaptureType, Point, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports through CapturePointDetailsCompleted instead of returning a value.
    ''' </summary>
    Public Overloads Sub CapturePointDetailsAsync(ByVal CaptureType As String, ByVal Point As String, ByVal userState As Object)
        ' One cached callback serves all CapturePointDetails async calls on this proxy.
        If (Me.CapturePointDetailsOperationCompleted Is Nothing) Then
            Me.CapturePointDetailsOperationCompleted = AddressOf Me.OnCapturePointDetailsOperationCompleted
        End If
        ' Uses the same argument order as the blocking call.
        Me.InvokeAsync("CapturePointDetails", New Object() {CaptureType, Point}, Me.CapturePointDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnCapturePointDetailsOperationCompleted(ByVal arg As Object)
        ' The event fires only when at least one handler is attached.
        If (Not (Me.CapturePointDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the finished call's data in the typed args.
            RaiseEvent CapturePointDetailsCompleted(Me, New CapturePointDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single ID element, sent under the CapturePerson action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CapturePerson", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CapturePerson(ByVal ID As String) As String
        ' One-element argument array carrying ID.
        Dim results() As Object = Me.Invoke("CapturePerson", New Object() {ID})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub CapturePersonAsync(ByVal ID As String)
        Me.CapturePersonAsync(ID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The async form of CapturePerson; its outcome arrives through CapturePersonCompleted.
    ''' </summary>
    Public Overloads Sub CapturePersonAsync(ByVal ID As String, ByVal userState As Object)
        ' Lazily sets the shared completion callback for this operation.
        If (Me.CapturePersonOperationCompleted Is Nothing) Then
            Me.CapturePersonOperationCompleted = AddressOf Me.OnCapturePersonOperationCompleted
        End If
        ' Sends ID with the caller's tag for matching the completion.
        Me.InvokeAsync("CapturePerson", New Object() {ID}, Me.CapturePersonOperationCompleted, userState)
    End Sub
    
    Private Sub OnCapturePersonOperationCompleted(ByVal arg As Object)
        ' Drops the outcome when no one is subscribed.
        If (Not (Me.CapturePersonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds CapturePersonCompletedEventArgs from the framework's completion data.
            RaiseEvent CapturePersonCompleted(Me, New CapturePersonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The widest operation in this set, with seven wrapped elements whose names come from these
    ''' parameters, all sent as strings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Capture", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Capture(ByVal CaptureType As String, ByVal ID As String, ByVal Surname As String, ByVal Name As String, ByVal Entity As String, ByVal EntityType As String, ByVal IDUser As String) As String
        ' Index-to-element mapping: 0 CaptureType, 1 ID, 2 Surname, 3 Name, 4 Entity, 5
        ' EntityType, 6 IDUser. Adding or removing a parameter means keeping this array and both
        ' async overloads in the same order.
        Dim results() As Object = Me.Invoke("Capture", New Object() {CaptureType, ID, Surname, Name, Entity, EntityType, IDUser})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes all seven values through unchanged and adds Nothing as the user state.
    ''' </summary>
    Public Overloads Sub CaptureAsync(ByVal CaptureType As String, ByVal ID As String, ByVal Surname As String, ByVal Name As String, ByVal Entity As String, ByVal EntityType As String, ByVal IDUser As String)
        Me.CaptureAsync(CaptureType, ID, Surname, Name, Entity, EntityType, IDUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' The non-blocking Capture; the reply arrives through CaptureCompleted with userState echoed
    ''' back.
    ''' </summary>
    Public Overloads Sub CaptureAsync(ByVal CaptureType As String, ByVal ID As String, ByVal Surname As String, ByVal Name As String, ByVal Entity As String, ByVal EntityType As String, ByVal IDUser As String, ByVal userState As Object)
        ' Created once per instance, then reused by every Capture async call.
        If (Me.CaptureOperationCompleted Is Nothing) Then
            Me.CaptureOperationCompleted = AddressOf Me.OnCaptureOperationCompleted
        End If
        ' Must list the arguments in the same order as the synchronous Capture array above.
        Me.InvokeAsync("Capture", New Object() {CaptureType, ID, Surname, Name, Entity, EntityType, IDUser}, Me.CaptureOperationCompleted, userState)
    End Sub
    
    Private Sub OnCaptureOperationCompleted(ByVal arg As Object)
        ' CaptureCompletedEvent is empty until a handler is attached, and in that case nothing is
        ' raised.
        If (Not (Me.CaptureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Carries the String reply along with Error, Cancelled and UserState to the handlers.
            RaiseEvent CaptureCompleted(Me, New CaptureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three wrapped elements: IDCapture, Attribute and Value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CaptureAnswer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CaptureAnswer(ByVal IDCapture As String, ByVal Attribute As String, ByVal Value As String) As String
        ' For CaptureAnswer("7", "a", "b"), the array sends IDCapture="7", Attribute="a" and
        ' Value="b".
        Dim results() As Object = Me.Invoke("CaptureAnswer", New Object() {IDCapture, Attribute, Value})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the fourth argument, the user state.
    ''' </summary>
    Public Overloads Sub CaptureAnswerAsync(ByVal IDCapture As String, ByVal Attribute As String, ByVal Value As String)
        Me.CaptureAnswerAsync(IDCapture, Attribute, Value, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form whose outcome arrives through CaptureAnswerCompleted.
    ''' </summary>
    Public Overloads Sub CaptureAnswerAsync(ByVal IDCapture As String, ByVal Attribute As String, ByVal Value As String, ByVal userState As Object)
        ' The callback is cached after the first call.
        If (Me.CaptureAnswerOperationCompleted Is Nothing) Then
            Me.CaptureAnswerOperationCompleted = AddressOf Me.OnCaptureAnswerOperationCompleted
        End If
        ' Same three-value order as the blocking call.
        Me.InvokeAsync("CaptureAnswer", New Object() {IDCapture, Attribute, Value}, Me.CaptureAnswerOperationCompleted, userState)
    End Sub
    
    Private Sub OnCaptureAnswerOperationCompleted(ByVal arg As Object)
        ' The event is raised only when handlers exist.
        If (Not (Me.CaptureAnswerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the completion data to the handlers in typed form.
            RaiseEvent CaptureAnswerCompleted(Me, New CaptureAnswerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first of several operations that take only a Serial string and return a String. They
    ''' differ only in the SOAP action and the wrapper element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidSites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidSites(ByVal Serial As String) As String
        ' One-element array holding Serial.
        Dim results() As Object = Me.Invoke("AndroidSites", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub AndroidSitesAsync(ByVal Serial As String)
        Me.AndroidSitesAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' The reply arrives through AndroidSitesCompleted.
    ''' </summary>
    Public Overloads Sub AndroidSitesAsync(ByVal Serial As String, ByVal userState As Object)
        ' Lazily creates and reuses this operation's callback.
        If (Me.AndroidSitesOperationCompleted Is Nothing) Then
            Me.AndroidSitesOperationCompleted = AddressOf Me.OnAndroidSitesOperationCompleted
        End If
        ' Sends Serial with the caller's tag.
        Me.InvokeAsync("AndroidSites", New Object() {Serial}, Me.AndroidSitesOperationCompleted, userState)
    End Sub
    
    Private Sub OnAndroidSitesOperationCompleted(ByVal arg As Object)
        ' Nothing is raised without a subscriber.
        If (Not (Me.AndroidSitesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args carry the String reply or the Error.
            RaiseEvent AndroidSitesCompleted(Me, New AndroidSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Serial-only operation under the AndroidPlants action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidPlants", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidPlants(ByVal Serial As String) As String
        ' One-element array holding Serial.
        Dim results() As Object = Me.Invoke("AndroidPlants", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub AndroidPlantsAsync(ByVal Serial As String)
        Me.AndroidPlantsAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form reporting through AndroidPlantsCompleted.
    ''' </summary>
    Public Overloads Sub AndroidPlantsAsync(ByVal Serial As String, ByVal userState As Object)
        ' Created once per instance.
        If (Me.AndroidPlantsOperationCompleted Is Nothing) Then
            Me.AndroidPlantsOperationCompleted = AddressOf Me.OnAndroidPlantsOperationCompleted
        End If
        ' Passes Serial and userState to InvokeAsync.
        Me.InvokeAsync("AndroidPlants", New Object() {Serial}, Me.AndroidPlantsOperationCompleted, userState)
    End Sub
    
    Private Sub OnAndroidPlantsOperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached.
        If (Not (Me.AndroidPlantsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with the typed args.
            RaiseEvent AndroidPlantsCompleted(Me, New AndroidPlantsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Serial-only operation under the AndroidObservationTypes action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidObservationTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidObservationTypes(ByVal Serial As String) As String
        ' One-element array holding Serial.
        Dim results() As Object = Me.Invoke("AndroidObservationTypes", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub AndroidObservationTypesAsync(ByVal Serial As String)
        Me.AndroidObservationTypesAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; the reply comes through AndroidObservationTypesCompleted.
    ''' </summary>
    Public Overloads Sub AndroidObservationTypesAsync(ByVal Serial As String, ByVal userState As Object)
        ' Lazily cached callback.
        If (Me.AndroidObservationTypesOperationCompleted Is Nothing) Then
            Me.AndroidObservationTypesOperationCompleted = AddressOf Me.OnAndroidObservationTypesOperationCompleted
        End If
        ' Sends Serial with the caller's tag.
        Me.InvokeAsync("AndroidObservationTypes", New Object() {Serial}, Me.AndroidObservationTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OnAndroidObservationTypesOperationCompleted(ByVal arg As Object)
        ' Raises nothing without subscribers.
        If (Not (Me.AndroidObservationTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in typed args.
            RaiseEvent AndroidObservationTypesCompleted(Me, New AndroidObservationTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Serial-only operation under the AndroidObservationClasses action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidObservationClasses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidObservationClasses(ByVal Serial As String) As String
        ' One-element array holding Serial.
        Dim results() As Object = Me.Invoke("AndroidObservationClasses", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub AndroidObservationClassesAsync(ByVal Serial As String)
        Me.AndroidObservationClassesAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; the reply comes through AndroidObservationClassesCompleted.
    ''' </summary>
    Public Overloads Sub AndroidObservationClassesAsync(ByVal Serial As String, ByVal userState As Object)
        ' Lazily cached callback.
        If (Me.AndroidObservationClassesOperationCompleted Is Nothing) Then
            Me.AndroidObservationClassesOperationCompleted = AddressOf Me.OnAndroidObservationClassesOperationCompleted
        End If
        ' Sends Serial with the caller's tag.
        Me.InvokeAsync("AndroidObservationClasses", New Object() {Serial}, Me.AndroidObservationClassesOperationCompleted, userState)
    End Sub
    
    Private Sub OnAndroidObservationClassesOperationCompleted(ByVal arg As Object)
        ' Skipped when nothing listens.
        If (Not (Me.AndroidObservationClassesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with the typed args.
            RaiseEvent AndroidObservationClassesCompleted(Me, New AndroidObservationClassesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Serial-only operation under the AndroidAssessments action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidAssessments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidAssessments(ByVal Serial As String) As String
        ' One-element array holding Serial.
        Dim results() As Object = Me.Invoke("AndroidAssessments", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub AndroidAssessmentsAsync(ByVal Serial As String)
        Me.AndroidAssessmentsAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; the reply comes through AndroidAssessmentsCompleted.
    ''' </summary>
    Public Overloads Sub AndroidAssessmentsAsync(ByVal Serial As String, ByVal userState As Object)
        ' Lazily cached callback.
        If (Me.AndroidAssessmentsOperationCompleted Is Nothing) Then
            Me.AndroidAssessmentsOperationCompleted = AddressOf Me.OnAndroidAssessmentsOperationCompleted
        End If
        ' Sends Serial with the caller's tag.
        Me.InvokeAsync("AndroidAssessments", New Object() {Serial}, Me.AndroidAssessmentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnAndroidAssessmentsOperationCompleted(ByVal arg As Object)
        ' Skipped when nothing listens.
        If (Not (Me.AndroidAssessmentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with the typed args.
            RaiseEvent AndroidAssessmentsCompleted(Me, New AndroidAssessmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Serial-only operation under the AndroidUsers action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidUsers(ByVal Serial As String) As String
        ' One-element array holding Serial.
        Dim results() As Object = Me.Invoke("AndroidUsers", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub AndroidUsersAsync(ByVal Serial As String)
        Me.AndroidUsersAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; the reply comes through AndroidUsersCompleted.
    ''' </summary>
    Public Overloads Sub AndroidUsersAsync(ByVal Serial As String, ByVal userState As Object)
        ' Lazily cached callback.
        If (Me.AndroidUsersOperationCompleted Is Nothing) Then
            Me.AndroidUsersOperationCompleted = AddressOf Me.OnAndroidUsersOperationCompleted
        End If
        ' Sends Serial with the caller's tag.
        Me.InvokeAsync("AndroidUsers", New Object() {Serial}, Me.AndroidUsersOperationCompleted, userState)
    End Sub
    
    Private Sub OnAndroidUsersOperationCompleted(ByVal arg As Object)
        ' Skipped when nothing listens.
        If (Not (Me.AndroidUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with the typed args.
            RaiseEvent AndroidUsersCompleted(Me, New AndroidUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Serial-only operation under the AndroidPrivileges action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidPrivileges", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidPrivileges(ByVal Serial As String) As String
        ' One-element array holding Serial.
        Dim results() As Object = Me.Invoke("AndroidPrivileges", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub AndroidPrivilegesAsync(ByVal Serial As String)
        Me.AndroidPrivilegesAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; the reply comes through AndroidPrivilegesCompleted.
    ''' </summary>
    Public Overloads Sub AndroidPrivilegesAsync(ByVal Serial As String, ByVal userState As Object)
        ' Lazily cached callback.
        If (Me.AndroidPrivilegesOperationCompleted Is Nothing) Then
            Me.AndroidPrivilegesOperationCompleted = AddressOf Me.OnAndroidPrivilegesOperationCompleted
        End If
        ' Sends Serial with the caller's tag.
        Me.InvokeAsync("AndroidPrivileges", New Object() {Serial}, Me.AndroidPrivilegesOperationCompleted, userState)
    End Sub
    
    Private Sub OnAndroidPrivilegesOperationCompleted(ByVal arg As Object)
        ' Skipped when nothing listens.
        If (Not (Me.AndroidPrivilegesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with the typed args.
            RaiseEvent AndroidPrivilegesCompleted(Me, New AndroidPrivilegesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Serial-only operation under the AndroidLeave action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidLeave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidLeave(ByVal Serial As String) As String
        ' One-element array holding Serial.
        Dim results() As Object = Me.Invoke("AndroidLeave", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub AndroidLeaveAsync(ByVal Serial As String)
        Me.AndroidLeaveAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; the reply comes through AndroidLeaveCompleted.
    ''' </summary>
    Public Overloads Sub AndroidLeaveAsync(ByVal Serial As String, ByVal userState As Object)
        ' Lazily cached callback.
        If (Me.AndroidLeaveOperationCompleted Is Nothing) Then
            Me.AndroidLeaveOperationCompleted = AddressOf Me.OnAndroidLeaveOperationCompleted
        End If
        ' Sends Serial with the caller's tag.
        Me.InvokeAsync("AndroidLeave", New Object() {Serial}, Me.AndroidLeaveOperationCompleted, userState)
    End Sub
    
    Private Sub OnAndroidLeaveOperationCompleted(ByVal arg As Object)
        ' Skipped when nothing listens.
        If (Not (Me.AndroidLeaveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with the typed args.
            RaiseEvent AndroidLeaveCompleted(Me, New AndroidLeaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Serial-only operation under the AndroidPersons action, following the same blocking pattern
    ''' as the operations above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidPersons", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidPersons(ByVal Serial As String) As String
        ' One-element array holding Serial.
        Dim results() As Object = Me.Invoke("AndroidPersons", New Object() {Serial})
        ' Cast to String, so a null reply comes back as Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub AndroidPersonsAsync(ByVal Serial As String)
        Me.AndroidPersonsAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking AndroidPersons; the callback stored below receives the outcome together with
    ''' userState.
    ''' </summary>
    Public Overloads Sub AndroidPersonsAsync(ByVal Serial As String, ByVal userState As Object)
        ' Created on the first async AndroidPersons call and reused by later ones on this
        ' instance.
        If (Me.AndroidPersonsOperationCompleted Is Nothing) Then
            Me.AndroidPersonsOperationCompleted = AddressOf Me.OnAndroidPersonsOperationCompleted
        End If
        ' Sends Serial under the AndroidPersons operation name, handing over the cached callback
        ' and the caller's tag.
        Me.InvokeAsync("AndroidPersons", New Object() {Serial}, Me.AndroidPersonsOperationCompleted, userState)
    End Sub
    
End Class
