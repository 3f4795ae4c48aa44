' Acts as a SOAP client for a remote service, turning each remote operation into .NET methods on a
' SoapHttpClientProtocol subclass; every call sends zero or more arguments and gets back a single
' string reply. Each operation has a blocking function that calls Invoke and returns element 0 of
' the result array. Most operations also have a pair of Async overloads that start InvokeAsync
' with a completion delegate created on first use. When an async call finishes, the base class
' calls the matching private On...OperationCompleted handler, which wraps the
' InvokeCompletedEventArgs in an operation-specific args object and raises that operation's
' Completed event. The state kept per operation is the cached callback field plus the event's
' backing delegate, and every argument array must list values in the same order as the method's
' parameters.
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
    ''' Runs when an asynchronous QuickSite call ends. The base class hands over its completion data
    ''' as a plain Object, so this handler must cast it before it can raise the typed
    ''' QuickSiteCompleted event.
    ''' </summary>
    Private Sub OnQuickSiteOperationCompleted(ByVal arg As Object)
        ' Visual Basic stores an event's subscriber list in a hidden field named after the event
        ' with "Event" appended. When that field is Nothing nobody is listening, and the args
        ' object is never built.
        If (Not (Me.QuickSiteCompletedEvent) Is Nothing) Then
            ' For calls started through InvokeAsync the argument is always an
            ' InvokeCompletedEventArgs. Passing any other object here would throw
            ' InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. A server fault or a
            ' cancellation therefore reaches subscribers as the Error or Cancelled values, not as
            ' a thrown exception on this thread.
            RaiseEvent QuickSiteCompleted(Me, New QuickSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first attribute argument becomes the SOAPAction header. Literal use with Wrapped style
    ''' sends the parameters as plain child elements inside one element named after the operation,
    ''' in declaration order and without SOAP-encoding type attributes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SynapseName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SynapseName(ByVal MySynapse As String) As String
        ' Invoke blocks until the reply arrives. It looks up this method's SOAP metadata by the
        ' name "SynapseName", so the name must match the method exactly, and the array must match
        ' the parameter list in count and order.
        Dim results() As Object = Me.Invoke("SynapseName", New Object() {MySynapse})
        ' Index 0 of the result array holds the operation's return value. Because Invoke throws a
        ' SoapException on a server fault and a WebException on a transport failure, this cast
        ' runs only after a successful reply.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' This overload passes Nothing as the user state. With no state object, a SynapseNameCompleted
    ''' subscriber cannot tell two outstanding SynapseName calls apart by UserState.
    ''' </summary>
    Public Overloads Sub SynapseNameAsync(ByVal MySynapse As String)
        Me.SynapseNameAsync(MySynapse, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once and delivers the reply later through SynapseNameCompleted. userState comes
    ''' back unchanged in the event args, and it is also the key that CancelAsync uses to cancel
    ''' this particular call.
    ''' </summary>
    Public Overloads Sub SynapseNameAsync(ByVal MySynapse As String, ByVal userState As Object)
        ' The completion delegate is created only the first time and kept in this field. Every
        ' later SynapseNameAsync call reuses that same delegate instead of allocating a new one.
        If (Me.SynapseNameOperationCompleted Is Nothing) Then
            Me.SynapseNameOperationCompleted = AddressOf Me.OnSynapseNameOperationCompleted
        End If
        ' The cached delegate is the completion callback, so when the call finishes the base class
        ' routes it to OnSynapseNameOperationCompleted. That routing happens on the
        ' synchronization context that was current when the call started.
        Me.InvokeAsync("SynapseName", New Object() {MySynapse}, Me.SynapseNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Works like the QuickSite handler but builds a SynapseNameCompletedEventArgs, so SynapseName
    ''' replies never reach subscribers of another operation's event.
    ''' </summary>
    Private Sub OnSynapseNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.SynapseNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SynapseNameCompleted(Me, New SynapseNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same binding and the same single MySynapse input as SynapseName. The server tells
    ''' the two operations apart only by the SOAPAction and the wrapper element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SynapseSites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SynapseSites(ByVal MySynapse As String) As String
        ' The parameter array holds one element, MySynapse. Passing Nothing for it still sends a
        ' call, and the string value is serialized as whatever the XML serializer writes for a
        ' null string.
        Dim results() As Object = Me.Invoke("SynapseSites", New Object() {MySynapse})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Delegates to the two-argument overload with no user state, so concurrent SynapseSites calls
    ''' started this way all carry UserState Nothing.
    ''' </summary>
    Public Overloads Sub SynapseSitesAsync(ByVal MySynapse As String)
        Me.SynapseSitesAsync(MySynapse, Nothing)
    End Sub
    
    ''' <summary>
    ''' The caller's thread is never blocked. Completion, success or failure, is reported only
    ''' through the SynapseSitesCompleted event.
    ''' </summary>
    Public Overloads Sub SynapseSitesAsync(ByVal MySynapse As String, ByVal userState As Object)
        If (Me.SynapseSitesOperationCompleted Is Nothing) Then
            Me.SynapseSitesOperationCompleted = AddressOf Me.OnSynapseSitesOperationCompleted
        End If
        ' Starts the request and hands the cached callback to the base class, which calls
        ' OnSynapseSitesOperationCompleted once the call ends or is cancelled.
        Me.InvokeAsync("SynapseSites", New Object() {MySynapse}, Me.SynapseSitesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the untyped completion data into SynapseSitesCompletedEventArgs for
    ''' SynapseSitesCompleted subscribers.
    ''' </summary>
    Private Sub OnSynapseSitesOperationCompleted(ByVal arg As Object)
        If (Not (Me.SynapseSitesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SynapseSitesCompleted(Me, New SynapseSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' QuickDevices takes the same single MySynapse value as the two operations above and likewise
    ''' returns one string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuickDevices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function QuickDevices(ByVal MySynapse As String) As String
        ' A blocking call. Inside a UI event handler it freezes the interface until the server
        ' replies or the request times out, which is the situation the Async overloads below
        ' avoid.
        Dim results() As Object = Me.Invoke("QuickDevices", New Object() {MySynapse})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Supplies Nothing for userState and forwards to the full overload.
    ''' </summary>
    Public Overloads Sub QuickDevicesAsync(ByVal MySynapse As String)
        Me.QuickDevicesAsync(MySynapse, Nothing)
    End Sub
    
    ''' <summary>
    ''' The reply reaches QuickDevicesCompleted through the cached callback rather than through a
    ''' return value.
    ''' </summary>
    Public Overloads Sub QuickDevicesAsync(ByVal MySynapse As String, ByVal userState As Object)
        If (Me.QuickDevicesOperationCompleted Is Nothing) Then
            Me.QuickDevicesOperationCompleted = AddressOf Me.OnQuickDevicesOperationCompleted
        End If
        ' The argument array here must stay identical to the one in QuickDevices, because both go
        ' through the metadata of the synchronous method named by the same string.
        Me.InvokeAsync("QuickDevices", New Object() {MySynapse}, Me.QuickDevicesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises QuickDevicesCompleted only when at least one handler is attached; otherwise the
    ''' finished call is dropped without notice.
    ''' </summary>
    Private Sub OnQuickDevicesOperationCompleted(ByVal arg As Object)
        If (Not (Me.QuickDevicesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent QuickDevicesCompleted(Me, New QuickDevicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The four strings are sent first, followed by Longitude and Latitude as xs:double elements.
    ''' The server therefore receives Serial, UnitName, ObservationClass, Observed, Longitude,
    ''' Latitude in exactly that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Observation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Observation(ByVal Serial As String, ByVal UnitName As String, ByVal ObservationClass As String, ByVal Observed As String, ByVal Longitude As Double, ByVal Latitude As Double) As String
        ' Invoke maps array slots to parameters by position only. Swapping Longitude and Latitude
        ' in this array would raise no error, because both are Double, but each value would be
        ' sent in the other's element.
        Dim results() As Object = Me.Invoke("Observation", New Object() {Serial, UnitName, ObservationClass, Observed, Longitude, Latitude})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards all six values plus Nothing as userState. The doubles are boxed when they are
    ''' placed into the array in the full overload.
    ''' </summary>
    Public Overloads Sub ObservationAsync(ByVal Serial As String, ByVal UnitName As String, ByVal ObservationClass As String, ByVal Observed As String, ByVal Longitude As Double, ByVal Latitude As Double)
        Me.ObservationAsync(Serial, UnitName, ObservationClass, Observed, Longitude, Latitude, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the same request as Observation without blocking, and reports the result through
    ''' ObservationCompleted.
    ''' </summary>
    Public Overloads Sub ObservationAsync(ByVal Serial As String, ByVal UnitName As String, ByVal ObservationClass As String, ByVal Observed As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal userState As Object)
        If (Me.ObservationOperationCompleted Is Nothing) Then
            Me.ObservationOperationCompleted = AddressOf Me.OnObservationOperationCompleted
        End If
        ' The array order here must match the one in Observation. For example, Longitude at slot 4
        ' and Latitude at slot 5 correspond to the fifth and sixth parameters.
        Me.InvokeAsync("Observation", New Object() {Serial, UnitName, ObservationClass, Observed, Longitude, Latitude}, Me.ObservationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Packs the completion data into ObservationCompletedEventArgs. Any server fault arrives in
    ''' Error rather than being thrown here.
    ''' </summary>
    Private Sub OnObservationOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObservationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObservationCompleted(Me, New ObservationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The base64Binary setting makes Data travel as base64 text. 300 bytes become 4 × ceil(300 /
    ''' 3) = 400 characters, so the request grows by about a third of the data size.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObservedPhoto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObservedPhoto(ByVal IDObservation As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Filename As String, ByVal Ext As String) As String
        ' Data is the second slot, between IDObservation and Filename. An empty array is sent as
        ' an empty element, whereas Nothing is serialized as a missing or null value.
        Dim results() As Object = Me.Invoke("ObservedPhoto", New Object() {IDObservation, Data, Filename, Ext})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The Async overloads carry no XmlElement attribute on Data, but serialization takes its rules
    ''' from the synchronous ObservedPhoto method found by name, so the bytes are still
    ''' base64-encoded.
    ''' </summary>
    Public Overloads Sub ObservedPhotoAsync(ByVal IDObservation As String, ByVal Data() As Byte, ByVal Filename As String, ByVal Ext As String)
        Me.ObservedPhotoAsync(IDObservation, Data, Filename, Ext, Nothing)
    End Sub
    
    ''' <summary>
    ''' The byte array is referenced, not copied, while the asynchronous request is built. Changing
    ''' its contents before the call is serialized can change what gets sent.
    ''' </summary>
    Public Overloads Sub ObservedPhotoAsync(ByVal IDObservation As String, ByVal Data() As Byte, ByVal Filename As String, ByVal Ext As String, ByVal userState As Object)
        If (Me.ObservedPhotoOperationCompleted Is Nothing) Then
            Me.ObservedPhotoOperationCompleted = AddressOf Me.OnObservedPhotoOperationCompleted
        End If
        ' Passes the same four values, in the same order, as the synchronous ObservedPhoto call,
        ' together with the cached callback.
        Me.InvokeAsync("ObservedPhoto", New Object() {IDObservation, Data, Filename, Ext}, Me.ObservedPhotoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ObservedPhotoCompleted with the string the server returned for the uploaded file.
    ''' </summary>
    Private Sub OnObservedPhotoOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObservedPhotoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObservedPhotoCompleted(Me, New ObservedPhotoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The signature bytes follow the same base64 rule as in ObservedPhoto. Here, however, Data is
    ''' the third argument, after IDIssue and Signatory.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JobcardSignature", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JobcardSignature(ByVal IDIssue As String, ByVal Signatory As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Filename As String, ByVal Ext As String) As String
        ' Five values are sent. Slot 2 holds the raw bytes, and Filename and Ext follow as plain
        ' strings.
        Dim results() As Object = Me.Invoke("JobcardSignature", New Object() {IDIssue, Signatory, Data, Filename, Ext})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Adds a Nothing user state and forwards all five upload values.
    ''' </summary>
    Public Overloads Sub JobcardSignatureAsync(ByVal IDIssue As String, ByVal Signatory As String, ByVal Data() As Byte, ByVal Filename As String, ByVal Ext As String)
        Me.JobcardSignatureAsync(IDIssue, Signatory, Data, Filename, Ext, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the upload without blocking. Large Data arrays mean a long request, and the result
    ''' appears only through JobcardSignatureCompleted.
    ''' </summary>
    Public Overloads Sub JobcardSignatureAsync(ByVal IDIssue As String, ByVal Signatory As String, ByVal Data() As Byte, ByVal Filename As String, ByVal Ext As String, ByVal userState As Object)
        If (Me.JobcardSignatureOperationCompleted Is Nothing) Then
            Me.JobcardSignatureOperationCompleted = AddressOf Me.OnJobcardSignatureOperationCompleted
        End If
        ' The callback is created once and reused for every JobcardSignature upload started from
        ' this client instance.
        Me.InvokeAsync("JobcardSignature", New Object() {IDIssue, Signatory, Data, Filename, Ext}, Me.JobcardSignatureOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards Results, Error, Cancelled and UserState to JobcardSignatureCompleted subscribers as
    ''' a typed args object.
    ''' </summary>
    Private Sub OnJobcardSignatureOperationCompleted(ByVal arg As Object)
        If (Not (Me.JobcardSignatureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JobcardSignatureCompleted(Me, New JobcardSignatureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only the issue identifier and returns the server's string reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RequestQuote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RequestQuote(ByVal IDIssue As String) As String
        ' A one-element array holding IDIssue; its position must match the single parameter.
        Dim results() As Object = Me.Invoke("RequestQuote", New Object() {IDIssue})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The convenience overload with no caller state.
    ''' </summary>
    Public Overloads Sub RequestQuoteAsync(ByVal IDIssue As String)
        Me.RequestQuoteAsync(IDIssue, Nothing)
    End Sub
    
    ''' <summary>
    ''' When several quotes are requested at once, give each call a distinct userState so that
    ''' handlers and CancelAsync can tell them apart.
    ''' </summary>
    Public Overloads Sub RequestQuoteAsync(ByVal IDIssue As String, ByVal userState As Object)
        If (Me.RequestQuoteOperationCompleted Is Nothing) Then
            Me.RequestQuoteOperationCompleted = AddressOf Me.OnRequestQuoteOperationCompleted
        End If
        ' Sends IDIssue asynchronously and wires the reply to OnRequestQuoteOperationCompleted.
        Me.InvokeAsync("RequestQuote", New Object() {IDIssue}, Me.RequestQuoteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the generic completion data into RequestQuoteCompletedEventArgs.
    ''' </summary>
    Private Sub OnRequestQuoteOperationCompleted(ByVal arg As Object)
        If (Not (Me.RequestQuoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RequestQuoteCompleted(Me, New RequestQuoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes two strings, MySynapse and then MyDevice, sent as two child elements of the wrapper
    ''' element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Command", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Command(ByVal MySynapse As String, ByVal MyDevice As String) As String
        ' Swapping MySynapse and MyDevice in this array would compile and run but send each value
        ' under the other's name.
        Dim results() As Object = Me.Invoke("Command", New Object() {MySynapse, MyDevice})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards both strings and a Nothing user state.
    ''' </summary>
    Public Overloads Sub CommandAsync(ByVal MySynapse As String, ByVal MyDevice As String)
        Me.CommandAsync(MySynapse, MyDevice, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of Command; its reply arrives on CommandCompleted.
    ''' </summary>
    Public Overloads Sub CommandAsync(ByVal MySynapse As String, ByVal MyDevice As String, ByVal userState As Object)
        If (Me.CommandOperationCompleted Is Nothing) Then
            Me.CommandOperationCompleted = AddressOf Me.OnCommandOperationCompleted
        End If
        ' Uses the cached CommandOperationCompleted delegate, which is set to
        ' OnCommandOperationCompleted on the first call.
        Me.InvokeAsync("Command", New Object() {MySynapse, MyDevice}, Me.CommandOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Delivers the finished Command call, including any Error or cancellation, to CommandCompleted
    ''' subscribers.
    ''' </summary>
    Private Sub OnCommandOperationCompleted(ByVal arg As Object)
        If (Not (Me.CommandCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CommandCompleted(Me, New CommandCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends Serial, Project and Comment as three string elements, in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Timesheet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Timesheet(ByVal Serial As String, ByVal Project As String, ByVal Comment As String) As String
        ' The three-slot array follows the parameter order. A server fault is thrown here as a
        ' SoapException, not returned as text.
        Dim results() As Object = Me.Invoke("Timesheet", New Object() {Serial, Project, Comment})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The shorthand overload with userState set to Nothing.
    ''' </summary>
    Public Overloads Sub TimesheetAsync(ByVal Serial As String, ByVal Project As String, ByVal Comment As String)
        Me.TimesheetAsync(Serial, Project, Comment, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lets the caller tag the Timesheet request with a state object that is returned in
    ''' TimesheetCompleted.
    ''' </summary>
    Public Overloads Sub TimesheetAsync(ByVal Serial As String, ByVal Project As String, ByVal Comment As String, ByVal userState As Object)
        If (Me.TimesheetOperationCompleted Is Nothing) Then
            Me.TimesheetOperationCompleted = AddressOf Me.OnTimesheetOperationCompleted
        End If
        ' The same three values as the synchronous call, plus the callback and the caller's state.
        Me.InvokeAsync("Timesheet", New Object() {Serial, Project, Comment}, Me.TimesheetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds TimesheetCompletedEventArgs from the base class's completion data.
    ''' </summary>
    Private Sub OnTimesheetOperationCompleted(ByVal arg As Object)
        If (Not (Me.TimesheetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TimesheetCompleted(Me, New TimesheetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends two strings, Serial and Password, and returns the reply as one string. Any structure
    ''' inside that string is left for the caller to parse.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActiveIssues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActiveIssues(ByVal Serial As String, ByVal Password As String) As String
        ' Serial goes in slot 0 and Password in slot 1, matching the declared parameters.
        Dim results() As Object = Me.Invoke("ActiveIssues", New Object() {Serial, Password})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState and forwards both credentials.
    ''' </summary>
    Public Overloads Sub ActiveIssuesAsync(ByVal Serial As String, ByVal Password As String)
        Me.ActiveIssuesAsync(Serial, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' The reply is delivered later on ActiveIssuesCompleted, using the synchronization context
    ''' that was current when this method was called.
    ''' </summary>
    Public Overloads Sub ActiveIssuesAsync(ByVal Serial As String, ByVal Password As String, ByVal userState As Object)
        If (Me.ActiveIssuesOperationCompleted Is Nothing) Then
            Me.ActiveIssuesOperationCompleted = AddressOf Me.OnActiveIssuesOperationCompleted
        End If
        ' Starts the request with the cached ActiveIssues callback.
        Me.InvokeAsync("ActiveIssues", New Object() {Serial, Password}, Me.ActiveIssuesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Creates ActiveIssuesCompletedEventArgs only when a handler is attached.
    ''' </summary>
    Private Sub OnActiveIssuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActiveIssuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActiveIssuesCompleted(Me, New ActiveIssuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same Serial and Password pair as ActiveIssues; only the operation name and
    ''' SOAPAction differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SignoffIssues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SignoffIssues(ByVal Serial As String, ByVal Password As String) As String
        ' A two-element array in declaration order, so index 0 is Serial.
        Dim results() As Object = Me.Invoke("SignoffIssues", New Object() {Serial, Password})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Defaults userState to Nothing.
    ''' </summary>
    Public Overloads Sub SignoffIssuesAsync(ByVal Serial As String, ByVal Password As String)
        Me.SignoffIssuesAsync(Serial, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts SignoffIssues in the background; its result is reported through
    ''' SignoffIssuesCompleted.
    ''' </summary>
    Public Overloads Sub SignoffIssuesAsync(ByVal Serial As String, ByVal Password As String, ByVal userState As Object)
        If (Me.SignoffIssuesOperationCompleted Is Nothing) Then
            Me.SignoffIssuesOperationCompleted = AddressOf Me.OnSignoffIssuesOperationCompleted
        End If
        ' The callback field is filled on the first call, so this line never passes Nothing as the
        ' callback.
        Me.InvokeAsync("SignoffIssues", New Object() {Serial, Password}, Me.SignoffIssuesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the outcome of SignoffIssues to its subscribers with the Error and Cancelled flags
    ''' intact.
    ''' </summary>
    Private Sub OnSignoffIssuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.SignoffIssuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SignoffIssuesCompleted(Me, New SignoffIssuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Needs only Serial and returns a single string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Teams", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Teams(ByVal Serial As String) As String
        ' A one-element argument array; an empty or Nothing Serial is still sent, and the server
        ' decides what it means.
        Dim results() As Object = Me.Invoke("Teams", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Serial with no user state.
    ''' </summary>
    Public Overloads Sub TeamsAsync(ByVal Serial As String)
        Me.TeamsAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking Teams request whose result arrives on TeamsCompleted.
    ''' </summary>
    Public Overloads Sub TeamsAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.TeamsOperationCompleted Is Nothing) Then
            Me.TeamsOperationCompleted = AddressOf Me.OnTeamsOperationCompleted
        End If
        ' Passes the cached callback so the reply reaches OnTeamsOperationCompleted.
        Me.InvokeAsync("Teams", New Object() {Serial}, Me.TeamsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises TeamsCompleted with a TeamsCompletedEventArgs built from the base class's data.
    ''' </summary>
    Private Sub OnTeamsOperationCompleted(ByVal arg As Object)
        If (Not (Me.TeamsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TeamsCompleted(Me, New TeamsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes IDIssue and Password, in that order, and returns the server's string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Jobcards", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Jobcards(ByVal IDIssue As String, ByVal Password As String) As String
        ' Slot order is IDIssue then Password; reordering the array would silently swap the two
        ' values.
        Dim results() As Object = Me.Invoke("Jobcards", New Object() {IDIssue, Password})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' A convenience overload without caller state.
    ''' </summary>
    Public Overloads Sub JobcardsAsync(ByVal IDIssue As String, ByVal Password As String)
        Me.JobcardsAsync(IDIssue, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts Jobcards asynchronously and creates the completion delegate on first use.
    ''' </summary>
    Public Overloads Sub JobcardsAsync(ByVal IDIssue As String, ByVal Password As String, ByVal userState As Object)
        If (Me.JobcardsOperationCompleted Is Nothing) Then
            Me.JobcardsOperationCompleted = AddressOf Me.OnJobcardsOperationCompleted
        End If
        ' The same two-value array as the synchronous call, plus the callback and userState.
        Me.InvokeAsync("Jobcards", New Object() {IDIssue, Password}, Me.JobcardsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Packs the finished Jobcards call into JobcardsCompletedEventArgs for subscribers.
    ''' </summary>
    Private Sub OnJobcardsOperationCompleted(ByVal arg As Object)
        If (Not (Me.JobcardsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JobcardsCompleted(Me, New JobcardsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no parameters, so the request body is just the empty wrapper element for the
    ''' operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResolutionSymptoms", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResolutionSymptoms() As String
        ' New Object(-1) {} declares an upper bound of -1, which gives an array of length 0 to
        ' match a method with no parameters.
        Dim results() As Object = Me.Invoke("ResolutionSymptoms", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' With no operation parameters, the only value left to default is userState.
    ''' </summary>
    Public Overloads Sub ResolutionSymptomsAsync()
        Me.ResolutionSymptomsAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts ResolutionSymptoms in the background; the result is reported through
    ''' ResolutionSymptomsCompleted.
    ''' </summary>
    Public Overloads Sub ResolutionSymptomsAsync(ByVal userState As Object)
        If (Me.ResolutionSymptomsOperationCompleted Is Nothing) Then
            Me.ResolutionSymptomsOperationCompleted = AddressOf Me.OnResolutionSymptomsOperationCompleted
        End If
        ' The zero-length array again stands for the empty parameter list.
        Me.InvokeAsync("ResolutionSymptoms", New Object(-1) {}, Me.ResolutionSymptomsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ResolutionSymptomsCompleted with the reply string in Results.
    ''' </summary>
    Private Sub OnResolutionSymptomsOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResolutionSymptomsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ResolutionSymptomsCompleted(Me, New ResolutionSymptomsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like ResolutionSymptoms, it has no inputs and returns one string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PartTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PartTypes() As String
        ' Another zero-length argument array; adding a parameter to PartTypes would also require a
        ' slot here.
        Dim results() As Object = Me.Invoke("PartTypes", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub PartTypesAsync()
        Me.PartTypesAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking PartTypes request whose reply comes back through PartTypesCompleted.
    ''' </summary>
    Public Overloads Sub PartTypesAsync(ByVal userState As Object)
        If (Me.PartTypesOperationCompleted Is Nothing) Then
            Me.PartTypesOperationCompleted = AddressOf Me.OnPartTypesOperationCompleted
        End If
        ' Passes the empty array, the cached callback and the caller's state to InvokeAsync.
        Me.InvokeAsync("PartTypes", New Object(-1) {}, Me.PartTypesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds PartTypesCompletedEventArgs only when there are subscribers.
    ''' </summary>
    Private Sub OnPartTypesOperationCompleted(ByVal arg As Object)
        If (Not (Me.PartTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PartTypesCompleted(Me, New PartTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends IDAsset and Password as two string elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssetDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssetDetails(ByVal IDAsset As String, ByVal Password As String) As String
        ' IDAsset is at index 0 and Password at index 1, in the same order as the parameters.
        Dim results() As Object = Me.Invoke("AssetDetails", New Object() {IDAsset, Password})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Shorthand overload with no user state.
    ''' </summary>
    Public Overloads Sub AssetDetailsAsync(ByVal IDAsset As String, ByVal Password As String)
        Me.AssetDetailsAsync(IDAsset, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts AssetDetails without blocking; its result appears on AssetDetailsCompleted.
    ''' </summary>
    Public Overloads Sub AssetDetailsAsync(ByVal IDAsset As String, ByVal Password As String, ByVal userState As Object)
        If (Me.AssetDetailsOperationCompleted Is Nothing) Then
            Me.AssetDetailsOperationCompleted = AddressOf Me.OnAssetDetailsOperationCompleted
        End If
        ' Uses the AssetDetails callback, which is created the first time this method runs.
        Me.InvokeAsync("AssetDetails", New Object() {IDAsset, Password}, Me.AssetDetailsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the AssetDetails completion data as AssetDetailsCompletedEventArgs.
    ''' </summary>
    Private Sub OnAssetDetailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssetDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssetDetailsCompleted(Me, New AssetDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes four strings, Serial, IDIssue, Entry and Password, sent in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveDiary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveDiary(ByVal Serial As String, ByVal IDIssue As String, ByVal Entry As String, ByVal Password As String) As String
        ' The four slots mirror the parameter order; a long Entry string is sent as element text,
        ' so XML special characters in it are escaped automatically by the serializer.
        Dim results() As Object = Me.Invoke("SaveDiary", New Object() {Serial, IDIssue, Entry, Password})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards all four values with Nothing as userState.
    ''' </summary>
    Public Overloads Sub SaveDiaryAsync(ByVal Serial As String, ByVal IDIssue As String, ByVal Entry As String, ByVal Password As String)
        Me.SaveDiaryAsync(Serial, IDIssue, Entry, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Saves the entry asynchronously; success or failure is reported through SaveDiaryCompleted.
    ''' </summary>
    Public Overloads Sub SaveDiaryAsync(ByVal Serial As String, ByVal IDIssue As String, ByVal Entry As String, ByVal Password As String, ByVal userState As Object)
        If (Me.SaveDiaryOperationCompleted Is Nothing) Then
            Me.SaveDiaryOperationCompleted = AddressOf Me.OnSaveDiaryOperationCompleted
        End If
        ' Passes the four values and the cached SaveDiary callback to InvokeAsync.
        Me.InvokeAsync("SaveDiary", New Object() {Serial, IDIssue, Entry, Password}, Me.SaveDiaryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SaveDiaryCompleted with the server's reply or the error it produced.
    ''' </summary>
    Private Sub OnSaveDiaryOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveDiaryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveDiaryCompleted(Me, New SaveDiaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends IDIssue and then Entry, and returns the server's reply string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveComment(ByVal IDIssue As String, ByVal Entry As String) As String
        ' A blocking call: it returns the reply text or throws, following the same rules as the
        ' other synchronous methods in this class.
        Dim results() As Object = Me.Invoke("SaveComment", New Object() {IDIssue, Entry})
        Return CType(results(0),String)
    End Function
    
End Class
