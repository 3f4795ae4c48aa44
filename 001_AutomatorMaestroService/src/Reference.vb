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
    
    Private Sub OnFetchAlarmsOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached. With no subscriber, the result
        ' is dropped without notice, and so is any error or cancellation. Attach the handler
        ' before starting the call.
        If (Not (Me.FetchAlarmsCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs here. Its Results, Error,
            ' Cancelled and UserState are handed on unchanged to the typed event arguments.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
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
    
    Public Overloads Sub FetchActiveAlarmsAsync(ByVal HostName As String)
        ' Passes Nothing as userState, so the caller keeps no object of its own that could
        ' name this call in CancelAsync.
        Me.FetchActiveAlarmsAsync(HostName, Nothing)
    End Sub
    
    Public Overloads Sub FetchActiveAlarmsAsync(ByVal HostName As String, ByVal userState As Object)
        If (Me.FetchActiveAlarmsOperationCompleted Is Nothing) Then
            Me.FetchActiveAlarmsOperationCompleted = AddressOf Me.OnFetchActiveAlarmsOperationCompleted
        End If
        Me.InvokeAsync("FetchActiveAlarms", New Object() {HostName}, Me.FetchActiveAlarmsOperationCompleted, userState)
    End Sub
    
    Private Sub OnFetchActiveAlarmsOperationCompleted(ByVal arg As Object)
        If (Not (Me.FetchActiveAlarmsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FetchActiveAlarmsCompleted(Me, New FetchActiveAlarmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FetchMessages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FetchMessages(ByVal HostName As String) As String
        Dim results() As Object = Me.Invoke("FetchMessages", New Object() {HostName})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub FetchMessagesAsync(ByVal HostName As String)
        Me.FetchMessagesAsync(HostName, Nothing)
    End Sub
    
    Public Overloads Sub FetchMessagesAsync(ByVal HostName As String, ByVal userState As Object)
        If (Me.FetchMessagesOperationCompleted Is Nothing) Then
            Me.FetchMessagesOperationCompleted = AddressOf Me.OnFetchMessagesOperationCompleted
        End If
        Me.InvokeAsync("FetchMessages", New Object() {HostName}, Me.FetchMessagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnFetchMessagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.FetchMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FetchMessagesCompleted(Me, New FetchMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocationEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLocationEx(ByVal Longitude As String, ByVal Latitude As String) As String
        ' Both coordinates go out as strings, longitude first and then latitude. Nothing on
        ' this side parses or range-checks them, so the text the caller passes is sent as it
        ' stands.
        Dim results() As Object = Me.Invoke("GetLocationEx", New Object() {Longitude, Latitude})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetLocationExAsync(ByVal Longitude As String, ByVal Latitude As String)
        Me.GetLocationExAsync(Longitude, Latitude, Nothing)
    End Sub
    
    Public Overloads Sub GetLocationExAsync(ByVal Longitude As String, ByVal Latitude As String, ByVal userState As Object)
        If (Me.GetLocationExOperationCompleted Is Nothing) Then
            Me.GetLocationExOperationCompleted = AddressOf Me.OnGetLocationExOperationCompleted
        End If
        Me.InvokeAsync("GetLocationEx", New Object() {Longitude, Latitude}, Me.GetLocationExOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLocationExOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLocationExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLocationExCompleted(Me, New GetLocationExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CurrentInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CurrentInfo(ByVal IDAsset As Double) As String
        ' The asset ID is sent as a Double. Whole-number IDs up to 2^53
        ' (9,007,199,254,740,992) convert exactly; above that, neighbouring IDs can round to
        ' the same value.
        Dim results() As Object = Me.Invoke("CurrentInfo", New Object() {IDAsset})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CurrentInfoAsync(ByVal IDAsset As Double)
        Me.CurrentInfoAsync(IDAsset, Nothing)
    End Sub
    
    Public Overloads Sub CurrentInfoAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.CurrentInfoOperationCompleted Is Nothing) Then
            Me.CurrentInfoOperationCompleted = AddressOf Me.OnCurrentInfoOperationCompleted
        End If
        Me.InvokeAsync("CurrentInfo", New Object() {IDAsset}, Me.CurrentInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnCurrentInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.CurrentInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CurrentInfoCompleted(Me, New CurrentInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CurrentLongitude", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CurrentLongitude(ByVal IDAsset As Double) As Double
        Dim results() As Object = Me.Invoke("CurrentLongitude", New Object() {IDAsset})
        ' CType of Nothing to Double gives 0. A reply without a value would therefore read as
        ' a longitude of 0, which cannot be told apart from a real position on that meridian.
        Return CType(results(0),Double)
    End Function
    
    Public Overloads Sub CurrentLongitudeAsync(ByVal IDAsset As Double)
        Me.CurrentLongitudeAsync(IDAsset, Nothing)
    End Sub
    
    Public Overloads Sub CurrentLongitudeAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.CurrentLongitudeOperationCompleted Is Nothing) Then
            Me.CurrentLongitudeOperationCompleted = AddressOf Me.OnCurrentLongitudeOperationCompleted
        End If
        Me.InvokeAsync("CurrentLongitude", New Object() {IDAsset}, Me.CurrentLongitudeOperationCompleted, userState)
    End Sub
    
    Private Sub OnCurrentLongitudeOperationCompleted(ByVal arg As Object)
        If (Not (Me.CurrentLongitudeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CurrentLongitudeCompleted(Me, New CurrentLongitudeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CurrentLatitude", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CurrentLatitude(ByVal IDAsset As Double) As Double
        Dim results() As Object = Me.Invoke("CurrentLatitude", New Object() {IDAsset})
        ' The same applies to latitude: a missing value would read as 0, the equator.
        Return CType(results(0),Double)
    End Function
    
    Public Overloads Sub CurrentLatitudeAsync(ByVal IDAsset As Double)
        Me.CurrentLatitudeAsync(IDAsset, Nothing)
    End Sub
    
    Public Overloads Sub CurrentLatitudeAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.CurrentLatitudeOperationCompleted Is Nothing) Then
            Me.CurrentLatitudeOperationCompleted = AddressOf Me.OnCurrentLatitudeOperationCompleted
        End If
        Me.InvokeAsync("CurrentLatitude", New Object() {IDAsset}, Me.CurrentLatitudeOperationCompleted, userState)
    End Sub
    
    Private Sub OnCurrentLatitudeOperationCompleted(ByVal arg As Object)
        If (Not (Me.CurrentLatitudeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CurrentLatitudeCompleted(Me, New CurrentLatitudeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCommand", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetCommand(ByVal IDAsset As Double, ByVal Trigger As Integer) As Object
        Dim results() As Object = Me.Invoke("SetCommand", New Object() {IDAsset, Trigger})
        ' The result is returned uncast as Object. Its run-time type depends on what the
        ' serializer reads from the reply, so callers must test it before use.
        Return results(0)
    End Function
    
    Public Overloads Sub SetCommandAsync(ByVal IDAsset As Double, ByVal Trigger As Integer)
        Me.SetCommandAsync(IDAsset, Trigger, Nothing)
    End Sub
    
    Public Overloads Sub SetCommandAsync(ByVal IDAsset As Double, ByVal Trigger As Integer, ByVal userState As Object)
        If (Me.SetCommandOperationCompleted Is Nothing) Then
            Me.SetCommandOperationCompleted = AddressOf Me.OnSetCommandOperationCompleted
        End If
        Me.InvokeAsync("SetCommand", New Object() {IDAsset, Trigger}, Me.SetCommandOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCommandOperationCompleted(ByVal arg As Object)
        ' SetCommandAsync has the same rule: without a subscriber, a failed command is never
        ' reported to the caller.
        If (Not (Me.SetCommandCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetCommandCompleted(Me, New SetCommandCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Utilised", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Utilised(ByVal IDAsset As Double, ByVal Start As Boolean) As String
        ' Start is sent as a plain Boolean flag alongside the asset ID, in that order.
        Dim results() As Object = Me.Invoke("Utilised", New Object() {IDAsset, Start})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub UtilisedAsync(ByVal IDAsset As Double, ByVal Start As Boolean)
        Me.UtilisedAsync(IDAsset, Start, Nothing)
    End Sub
    
    Public Overloads Sub UtilisedAsync(ByVal IDAsset As Double, ByVal Start As Boolean, ByVal userState As Object)
        If (Me.UtilisedOperationCompleted Is Nothing) Then
            Me.UtilisedOperationCompleted = AddressOf Me.OnUtilisedOperationCompleted
        End If
        Me.InvokeAsync("Utilised", New Object() {IDAsset, Start}, Me.UtilisedOperationCompleted, userState)
    End Sub
    
    Private Sub OnUtilisedOperationCompleted(ByVal arg As Object)
        If (Not (Me.UtilisedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UtilisedCompleted(Me, New UtilisedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CalculateRoute", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CalculateRoute(ByVal IDStructure As Double, ByVal IDSignal As Double) As Boolean
        ' Both IDs are Doubles, so passing them in the wrong order is not caught by the
        ' compiler; the structure ID must come first and the signal ID second.
        Dim results() As Object = Me.Invoke("CalculateRoute", New Object() {IDStructure, IDSignal})
        ' CType of Nothing to Boolean gives False, so a reply without a value reads the same
        ' as an explicit False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub CalculateRouteAsync(ByVal IDStructure As Double, ByVal IDSignal As Double)
        Me.CalculateRouteAsync(IDStructure, IDSignal, Nothing)
    End Sub
    
    Public Overloads Sub CalculateRouteAsync(ByVal IDStructure As Double, ByVal IDSignal As Double, ByVal userState As Object)
        If (Me.CalculateRouteOperationCompleted Is Nothing) Then
            Me.CalculateRouteOperationCompleted = AddressOf Me.OnCalculateRouteOperationCompleted
        End If
        Me.InvokeAsync("CalculateRoute", New Object() {IDStructure, IDSignal}, Me.CalculateRouteOperationCompleted, userState)
    End Sub
    
    Private Sub OnCalculateRouteOperationCompleted(ByVal arg As Object)
        If (Not (Me.CalculateRouteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CalculateRouteCompleted(Me, New CalculateRouteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssetState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssetState(ByVal IDAsset As Double) As String
        Dim results() As Object = Me.Invoke("AssetState", New Object() {IDAsset})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AssetStateAsync(ByVal IDAsset As Double)
        Me.AssetStateAsync(IDAsset, Nothing)
    End Sub
    
    Public Overloads Sub AssetStateAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.AssetStateOperationCompleted Is Nothing) Then
            Me.AssetStateOperationCompleted = AddressOf Me.OnAssetStateOperationCompleted
        End If
        Me.InvokeAsync("AssetState", New Object() {IDAsset}, Me.AssetStateOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssetStateOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssetStateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssetStateCompleted(Me, New AssetStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClosestSite", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ClosestSite(ByVal IDAsset As Double) As String
        Dim results() As Object = Me.Invoke("ClosestSite", New Object() {IDAsset})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ClosestSiteAsync(ByVal IDAsset As Double)
        Me.ClosestSiteAsync(IDAsset, Nothing)
    End Sub
    
    Public Overloads Sub ClosestSiteAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.ClosestSiteOperationCompleted Is Nothing) Then
            Me.ClosestSiteOperationCompleted = AddressOf Me.OnClosestSiteOperationCompleted
        End If
        Me.InvokeAsync("ClosestSite", New Object() {IDAsset}, Me.ClosestSiteOperationCompleted, userState)
    End Sub
    
    Private Sub OnClosestSiteOperationCompleted(ByVal arg As Object)
        If (Not (Me.ClosestSiteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ClosestSiteCompleted(Me, New ClosestSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClosestSiteEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ClosestSiteEx(ByVal IDAsset As Double) As Double
        Dim results() As Object = Me.Invoke("ClosestSiteEx", New Object() {IDAsset})
        Return CType(results(0),Double)
    End Function
    
    Public Overloads Sub ClosestSiteExAsync(ByVal IDAsset As Double)
        Me.ClosestSiteExAsync(IDAsset, Nothing)
    End Sub
    
    Public Overloads Sub ClosestSiteExAsync(ByVal IDAsset As Double, ByVal userState As Object)
        If (Me.ClosestSiteExOperationCompleted Is Nothing) Then
            Me.ClosestSiteExOperationCompleted = AddressOf Me.OnClosestSiteExOperationCompleted
        End If
        Me.InvokeAsync("ClosestSiteEx", New Object() {IDAsset}, Me.ClosestSiteExOperationCompleted, userState)
    End Sub
    
    Private Sub OnClosestSiteExOperationCompleted(ByVal arg As Object)
        If (Not (Me.ClosestSiteExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ClosestSiteExCompleted(Me, New ClosestSiteExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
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
    
    Public Overloads Sub PanicAsync(ByVal HostName As String, ByVal Longitude As Double, ByVal Latitude As Double)
        Me.PanicAsync(HostName, Longitude, Latitude, Nothing)
    End Sub
    
    Public Overloads Sub PanicAsync(ByVal HostName As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal userState As Object)
        If (Me.PanicOperationCompleted Is Nothing) Then
            Me.PanicOperationCompleted = AddressOf Me.OnPanicOperationCompleted
        End If
        Me.InvokeAsync("Panic", New Object() {HostName, Longitude, Latitude}, Me.PanicOperationCompleted, userState)
    End Sub
    
    Private Sub OnPanicOperationCompleted(ByVal arg As Object)
        If (Not (Me.PanicCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With PanicAsync, this event is the only place the caller learns whether the
            ' report went through. If nothing is subscribed, a failed report raises nothing
            ' anywhere.
            RaiseEvent PanicCompleted(Me, New PanicCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Diligence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Diligence(ByVal HostName As String, ByVal Awake As Integer, ByVal Passed As Integer) As Boolean
        ' Awake and Passed are sent as two separate Integers after the host name. Their order
        ' is fixed by position, so swapping them compiles and sends the values the wrong way
        ' round.
        Dim results() As Object = Me.Invoke("Diligence", New Object() {HostName, Awake, Passed})
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub DiligenceAsync(ByVal HostName As String, ByVal Awake As Integer, ByVal Passed As Integer)
        Me.DiligenceAsync(HostName, Awake, Passed, Nothing)
    End Sub
    
    Public Overloads Sub DiligenceAsync(ByVal HostName As String, ByVal Awake As Integer, ByVal Passed As Integer, ByVal userState As Object)
        If (Me.DiligenceOperationCompleted Is Nothing) Then
            Me.DiligenceOperationCompleted = AddressOf Me.OnDiligenceOperationCompleted
        End If
        Me.InvokeAsync("Diligence", New Object() {HostName, Awake, Passed}, Me.DiligenceOperationCompleted, userState)
    End Sub
    
    Private Sub OnDiligenceOperationCompleted(ByVal arg As Object)
        If (Not (Me.DiligenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DiligenceCompleted(Me, New DiligenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CalculateETA", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CalculateETA(ByVal IDStructure As Double, ByVal IDHost As Double) As String
        ' As with the route call, the structure ID comes before the host ID, and a swap
        ' compiles without complaint.
        Dim results() As Object = Me.Invoke("CalculateETA", New Object() {IDStructure, IDHost})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CalculateETAAsync(ByVal IDStructure As Double, ByVal IDHost As Double)
        Me.CalculateETAAsync(IDStructure, IDHost, Nothing)
    End Sub
    
    Public Overloads Sub CalculateETAAsync(ByVal IDStructure As Double, ByVal IDHost As Double, ByVal userState As Object)
        If (Me.CalculateETAOperationCompleted Is Nothing) Then
            Me.CalculateETAOperationCompleted = AddressOf Me.OnCalculateETAOperationCompleted
        End If
        Me.InvokeAsync("CalculateETA", New Object() {IDStructure, IDHost}, Me.CalculateETAOperationCompleted, userState)
    End Sub
    
    Private Sub OnCalculateETAOperationCompleted(ByVal arg As Object)
        If (Not (Me.CalculateETACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CalculateETACompleted(Me, New CalculateETACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Cancels only the pending call that was started with this same userState object. Give
    ''' each concurrent call its own state object if it has to be cancelled on its own.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' New Uri throws UriFormatException for a relative or malformed address, so this check
        ' expects an absolute URL.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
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
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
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
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' The same rule holds here: the check comes first, so a cancelled or failed call
            ' throws instead of indexing the array.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class VehicleColoursCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' As above, reading Result after a cancel or failure throws rather than returning
            ' a value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
