' Client proxy for a remote SOAP service. Each operation has a blocking function that sends its
' string arguments and returns the single string reply, and two Async overloads that start the
' same call in the background. Every async call follows one path: the short overload forwards with
' no user state, the long one creates its completion delegate field on first use, InvokeAsync
' sends the request, and the private On...OperationCompleted handler turns the library's result
' into that operation's Completed event. Callers must attach the event handler before starting an
' async call, or the reply is dropped. Option Strict Off allows the implicit narrowing used when
' casting results.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class SiloFunctions
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VehicleBrands", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VehicleBrands() As String
        ' Invoke finds this method's SOAP mapping by the name passed, so the string must equal the
        ' function's name. New Object(-1) {} has upper bound -1 and length 0, which matches the
        ' empty parameter list. The call blocks until the reply or a fault arrives.
        Dim results() As Object = Me.Invoke("VehicleBrands", New Object(-1) {})
        ' Element 0 of the returned array holds the operation's return value. CType converts it to
        ' String, and an absent value comes back as Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VehicleBrandsAsync()
        ' Forwarding Nothing as the user state leaves UserState empty in the completion event, so
        ' overlapping VehicleBrands calls cannot be told apart unless the two-argument overload is
        ' used with distinct state objects.
        Me.VehicleBrandsAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VehicleBrandsAsync(ByVal userState As Object)
        ' The delegate is built only on the first async call and kept in the field, so later calls
        ' on this proxy reuse one instance.
        If (Me.VehicleBrandsOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so the completion raises the event on the same
            ' proxy object that started the call.
            Me.VehicleBrandsOperationCompleted = AddressOf Me.OnVehicleBrandsOperationCompleted
        End If
        ' InvokeAsync returns at once. When the exchange ends, the library calls the stored
        ' delegate with an InvokeCompletedEventArgs, posted through the synchronization context
        ' that was current when the call began.
        Me.InvokeAsync("VehicleBrands", New Object(-1) {}, Me.VehicleBrandsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished VehicleBrands async call and wraps the generic completion data
    ''' in the operation-specific event arguments.
    ''' </summary>
    Private Sub OnVehicleBrandsOperationCompleted(ByVal arg As Object)
        ' VehicleBrandsCompletedEvent is the delegate behind the VehicleBrandsCompleted event. It
        ' is Nothing when no handler is attached, and then the result is discarded without
        ' building arguments.
        If (Not (Me.VehicleBrandsCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync hands its callback an InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. Handlers
            ' should check Error and Cancelled before reading the result.
            RaiseEvent VehicleBrandsCompleted(Me, New VehicleBrandsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VehicleTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VehicleTypes() As String
        ' This is the same zero-argument pattern as VehicleBrands, and the operation name must
        ' stay in step with the function name for Invoke's lookup.
        Dim results() As Object = Me.Invoke("VehicleTypes", New Object(-1) {})
        ' A SOAP fault from the service surfaces from Invoke as an exception, so this cast runs
        ' only on a successful reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VehicleTypesAsync()
        ' Forwards with empty user state, so handlers receive Nothing as UserState.
        Me.VehicleTypesAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VehicleTypesAsync(ByVal userState As Object)
        ' The VehicleTypes callback field is shared by every VehicleTypes async call on this proxy
        ' and is filled lazily here.
        If (Me.VehicleTypesOperationCompleted Is Nothing) Then
            Me.VehicleTypesOperationCompleted = AddressOf Me.OnVehicleTypesOperationCompleted
        End If
        ' The operation name here must match the one used in VehicleTypes so both paths use the
        ' same SOAP mapping.
        Me.InvokeAsync("VehicleTypes", New Object(-1) {}, Me.VehicleTypesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the library's completion data into VehicleTypesCompleted arguments. It has the same
    ''' structure as the VehicleBrands handler.
    ''' </summary>
    Private Sub OnVehicleTypesOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the backing delegate is Nothing and nothing is raised.
        If (Not (Me.VehicleTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any fault or transport exception from the background call instead of
            ' throwing it here.
            RaiseEvent VehicleTypesCompleted(Me, New VehicleTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VehicleColours", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VehicleColours() As String
        ' No parameters are sent, so the length-0 array is used, as with the other parameterless
        ' lookups.
        Dim results() As Object = Me.Invoke("VehicleColours", New Object(-1) {})
        ' Returns the reply string as the service produced it, with no parsing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VehicleColoursAsync()
        ' Convenience overload for callers that do not need to correlate replies.
        Me.VehicleColoursAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VehicleColoursAsync(ByVal userState As Object)
        ' The delegate is created once and reused for every later VehicleColours async call.
        If (Me.VehicleColoursOperationCompleted Is Nothing) Then
            Me.VehicleColoursOperationCompleted = AddressOf Me.OnVehicleColoursOperationCompleted
        End If
        ' The request runs in the background, and the result arrives only through
        ' VehicleColoursCompleted.
        Me.InvokeAsync("VehicleColours", New Object(-1) {}, Me.VehicleColoursOperationCompleted, userState)
    End Sub
    
    Private Sub OnVehicleColoursOperationCompleted(ByVal arg As Object)
        ' The null test skips building event arguments when nobody listens.
        If (Not (Me.VehicleColoursCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The user state given to VehicleColoursAsync comes back unchanged in UserState.
            RaiseEvent VehicleColoursCompleted(Me, New VehicleColoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBulletins", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBulletins(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String) As String
        ' Values are serialized by position into the wrapper element's children, so the array
        ' order IDUser, Longitude, Latitude must match the parameter list. Swapping the
        ' coordinates would send each under the other's name. The coordinates travel as strings in
        ' whatever format the caller supplies.
        Dim results() As Object = Me.Invoke("GetBulletins", New Object() {IDUser, Longitude, Latitude})
        ' The single string reply is returned as is.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBulletinsAsync(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String)
        ' Adds Nothing as a fourth argument so both overloads share one code path.
        Me.GetBulletinsAsync(IDUser, Longitude, Latitude, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBulletinsAsync(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String, ByVal userState As Object)
        ' The GetBulletins callback field is created on first use and then shared by all
        ' GetBulletins async calls.
        If (Me.GetBulletinsOperationCompleted Is Nothing) Then
            Me.GetBulletinsOperationCompleted = AddressOf Me.OnGetBulletinsOperationCompleted
        End If
        ' This three-element array must list its values in the same order as the synchronous call
        ' at the top of GetBulletins.
        Me.InvokeAsync("GetBulletins", New Object() {IDUser, Longitude, Latitude}, Me.GetBulletinsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBulletinsOperationCompleted(ByVal arg As Object)
        ' The event is raised only if a GetBulletinsCompleted handler is attached.
        If (Not (Me.GetBulletinsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome, including any Error, in GetBulletinsCompletedEventArgs for the
            ' handler.
            RaiseEvent GetBulletinsCompleted(Me, New GetBulletinsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RealtimeFind", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RealtimeFind(ByVal IDUser As String, ByVal Criteria As String, ByVal SearchType As String) As String
        ' Sends IDUser, Criteria and SearchType in that order. No check is made on the values, so
        ' Nothing or empty strings are passed to the service unchanged.
        Dim results() As Object = Me.Invoke("RealtimeFind", New Object() {IDUser, Criteria, SearchType})
        ' The search result comes back as one string, or Nothing if the reply holds no value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RealtimeFindAsync(ByVal IDUser As String, ByVal Criteria As String, ByVal SearchType As String)
        ' Starts the search with no user state.
        Me.RealtimeFindAsync(IDUser, Criteria, SearchType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RealtimeFindAsync(ByVal IDUser As String, ByVal Criteria As String, ByVal SearchType As String, ByVal userState As Object)
        ' Lazy creation keeps one delegate for all RealtimeFind async calls.
        If (Me.RealtimeFindOperationCompleted Is Nothing) Then
            Me.RealtimeFindOperationCompleted = AddressOf Me.OnRealtimeFindOperationCompleted
        End If
        ' The array is built fresh for each call, so concurrent searches do not share argument
        ' storage.
        Me.InvokeAsync("RealtimeFind", New Object() {IDUser, Criteria, SearchType}, Me.RealtimeFindOperationCompleted, userState)
    End Sub
    
    Private Sub OnRealtimeFindOperationCompleted(ByVal arg As Object)
        ' Skips raising when RealtimeFindCompleted has no subscriber.
        If (Not (Me.RealtimeFindCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The search reply reaches the handler inside RealtimeFindCompletedEventArgs.
            RaiseEvent RealtimeFindCompleted(Me, New RealtimeFindCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportDarkNet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ExportDarkNet(ByVal IDSearch As String) As String
        ' The argument array has a single element, IDSearch, which fills the one parameter slot.
        Dim results() As Object = Me.Invoke("ExportDarkNet", New Object() {IDSearch})
        ' The export reply is returned as a string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ExportDarkNetAsync(ByVal IDSearch As String)
        ' Forwards the search identifier with no user state.
        Me.ExportDarkNetAsync(IDSearch, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ExportDarkNetAsync(ByVal IDSearch As String, ByVal userState As Object)
        ' Creates the ExportDarkNet callback delegate once per proxy.
        If (Me.ExportDarkNetOperationCompleted Is Nothing) Then
            Me.ExportDarkNetOperationCompleted = AddressOf Me.OnExportDarkNetOperationCompleted
        End If
        ' The identifier is wrapped in a one-element array, matching the synchronous form.
        Me.InvokeAsync("ExportDarkNet", New Object() {IDSearch}, Me.ExportDarkNetOperationCompleted, userState)
    End Sub
    
    Private Sub OnExportDarkNetOperationCompleted(ByVal arg As Object)
        ' Without a handler the export result is not delivered anywhere.
        If (Not (Me.ExportDarkNetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when the pending call was cancelled before finishing.
            RaiseEvent ExportDarkNetCompleted(Me, New ExportDarkNetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckBulletins", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckBulletins(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String) As String
        ' Takes the same three inputs in the same order as GetBulletins but targets the
        ' CheckBulletins operation, so the name string is the only difference in the request.
        Dim results() As Object = Me.Invoke("CheckBulletins", New Object() {IDUser, Longitude, Latitude})
        ' Returns the reply string unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CheckBulletinsAsync(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String)
        ' Uses Nothing as the user state.
        Me.CheckBulletinsAsync(IDUser, Longitude, Latitude, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CheckBulletinsAsync(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String, ByVal userState As Object)
        ' This callback field is separate from GetBulletins' field, so each operation raises only
        ' its own event.
        If (Me.CheckBulletinsOperationCompleted Is Nothing) Then
            Me.CheckBulletinsOperationCompleted = AddressOf Me.OnCheckBulletinsOperationCompleted
        End If
        ' The argument order must match CheckBulletins above.
        Me.InvokeAsync("CheckBulletins", New Object() {IDUser, Longitude, Latitude}, Me.CheckBulletinsOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckBulletinsOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a CheckBulletinsCompleted handler exists.
        If (Not (Me.CheckBulletinsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the completion outcome to CheckBulletinsCompleted handlers.
            RaiseEvent CheckBulletinsCompleted(Me, New CheckBulletinsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckBulletinsEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckBulletinsEx(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String, ByVal Battery As String) As String
        ' A four-element array is sent, with Battery added after the coordinates. Its position
        ' must stay fourth to match the parameter list.
        Dim results() As Object = Me.Invoke("CheckBulletinsEx", New Object() {IDUser, Longitude, Latitude, Battery})
        ' The reply is returned as the service's string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CheckBulletinsExAsync(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String, ByVal Battery As String)
        ' Forwards all four values with empty user state.
        Me.CheckBulletinsExAsync(IDUser, Longitude, Latitude, Battery, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CheckBulletinsExAsync(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String, ByVal Battery As String, ByVal userState As Object)
        ' The CheckBulletinsEx delegate is built once and reused.
        If (Me.CheckBulletinsExOperationCompleted Is Nothing) Then
            Me.CheckBulletinsExOperationCompleted = AddressOf Me.OnCheckBulletinsExOperationCompleted
        End If
        ' This array must keep the same four-value order as the synchronous call above.
        Me.InvokeAsync("CheckBulletinsEx", New Object() {IDUser, Longitude, Latitude, Battery}, Me.CheckBulletinsExOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckBulletinsExOperationCompleted(ByVal arg As Object)
        ' Without a handler the result is dropped.
        If (Not (Me.CheckBulletinsExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the outcome from CheckBulletinsExCompletedEventArgs.
            RaiseEvent CheckBulletinsExCompleted(Me, New CheckBulletinsExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAlerts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAlerts(ByVal IDUser As String) As String
        ' Sends only the user identifier, as a one-element array.
        Dim results() As Object = Me.Invoke("GetAlerts", New Object() {IDUser})
        ' Returns the alert data as one string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAlertsAsync(ByVal IDUser As String)
        ' Starts the request with no user state.
        Me.GetAlertsAsync(IDUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAlertsAsync(ByVal IDUser As String, ByVal userState As Object)
        ' Lazy, one-time creation of the GetAlerts callback.
        If (Me.GetAlertsOperationCompleted Is Nothing) Then
            Me.GetAlertsOperationCompleted = AddressOf Me.OnGetAlertsOperationCompleted
        End If
        ' The identifier goes as the only parameter.
        Me.InvokeAsync("GetAlerts", New Object() {IDUser}, Me.GetAlertsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAlertsOperationCompleted(ByVal arg As Object)
        ' The null check avoids building arguments with no listener.
        If (Not (Me.GetAlertsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a handler match the reply to the call that started it.
            RaiseEvent GetAlertsCompleted(Me, New GetAlertsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClearAlert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ClearAlert(ByVal IDAlert As String) As String
        ' IDAlert is the single value sent.
        Dim results() As Object = Me.Invoke("ClearAlert", New Object() {IDAlert})
        ' Returns the service's reply string for the clear request.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ClearAlertAsync(ByVal IDAlert As String)
        ' Passes Nothing as user state.
        Me.ClearAlertAsync(IDAlert, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ClearAlertAsync(ByVal IDAlert As String, ByVal userState As Object)
        ' The ClearAlert delegate is created once per proxy.
        If (Me.ClearAlertOperationCompleted Is Nothing) Then
            Me.ClearAlertOperationCompleted = AddressOf Me.OnClearAlertOperationCompleted
        End If
        ' One-element array, as in the synchronous version.
        Me.InvokeAsync("ClearAlert", New Object() {IDAlert}, Me.ClearAlertOperationCompleted, userState)
    End Sub
    
    Private Sub OnClearAlertOperationCompleted(ByVal arg As Object)
        ' Raises only when ClearAlertCompleted has a subscriber.
        If (Not (Me.ClearAlertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Any fault from the clear request arrives in Error instead of being thrown.
            RaiseEvent ClearAlertCompleted(Me, New ClearAlertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Bulletin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Bulletin(ByVal IDUser As String, ByVal Observation As String, ByVal Longitude As String, ByVal Latitude As String) As String
        ' Observation sits second, between IDUser and the coordinates. This order differs from the
        ' other coordinate calls, so reordering values here would mislabel them.
        Dim results() As Object = Me.Invoke("Bulletin", New Object() {IDUser, Observation, Longitude, Latitude})
        ' Returns the reply to the submitted bulletin.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub BulletinAsync(ByVal IDUser As String, ByVal Observation As String, ByVal Longitude As String, ByVal Latitude As String)
        ' Forwards all four values without user state.
        Me.BulletinAsync(IDUser, Observation, Longitude, Latitude, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub BulletinAsync(ByVal IDUser As String, ByVal Observation As String, ByVal Longitude As String, ByVal Latitude As String, ByVal userState As Object)
        ' Creates the Bulletin callback on the first async call only.
        If (Me.BulletinOperationCompleted Is Nothing) Then
            Me.BulletinOperationCompleted = AddressOf Me.OnBulletinOperationCompleted
        End If
        ' This array order must match the synchronous Bulletin call.
        Me.InvokeAsync("Bulletin", New Object() {IDUser, Observation, Longitude, Latitude}, Me.BulletinOperationCompleted, userState)
    End Sub
    
    Private Sub OnBulletinOperationCompleted(ByVal arg As Object)
        ' Without a handler the result is discarded.
        If (Not (Me.BulletinCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carry the reply string for BulletinCompleted handlers.
            RaiseEvent BulletinCompleted(Me, New BulletinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PanicEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PanicEx(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String) As String
        ' Sends IDUser, Longitude and Latitude positionally, like GetBulletins.
        Dim results() As Object = Me.Invoke("PanicEx", New Object() {IDUser, Longitude, Latitude})
        ' Returns the service's response string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PanicExAsync(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String)
        ' Starts the call with empty user state.
        Me.PanicExAsync(IDUser, Longitude, Latitude, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PanicExAsync(ByVal IDUser As String, ByVal Longitude As String, ByVal Latitude As String, ByVal userState As Object)
        ' One delegate serves every PanicEx async call on this proxy.
        If (Me.PanicExOperationCompleted Is Nothing) Then
            Me.PanicExOperationCompleted = AddressOf Me.OnPanicExOperationCompleted
        End If
        ' The request runs in the background, and its outcome comes only through PanicExCompleted.
        Me.InvokeAsync("PanicEx", New Object() {IDUser, Longitude, Latitude}, Me.PanicExOperationCompleted, userState)
    End Sub
    
    Private Sub OnPanicExOperationCompleted(ByVal arg As Object)
        ' The event is raised only if a handler exists.
        If (Not (Me.PanicExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error should be checked first, because a failed call carries no usable result.
            RaiseEvent PanicExCompleted(Me, New PanicExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RenderReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RenderReport(ByVal Serial As String, ByVal ReportName As String, ByVal ParamName As String, ByVal ParamValue As String) As String
        ' Sends Serial, ReportName, ParamName and ParamValue in that order. Only one name and
        ' value pair fits per call.
        Dim results() As Object = Me.Invoke("RenderReport", New Object() {Serial, ReportName, ParamName, ParamValue})
        ' Returns the rendered output as a single string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RenderReportAsync(ByVal Serial As String, ByVal ReportName As String, ByVal ParamName As String, ByVal ParamValue As String)
        ' Forwards the four values with Nothing as user state.
        Me.RenderReportAsync(Serial, ReportName, ParamName, ParamValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RenderReportAsync(ByVal Serial As String, ByVal ReportName As String, ByVal ParamName As String, ByVal ParamValue As String, ByVal userState As Object)
        ' Creates the RenderReport delegate once.
        If (Me.RenderReportOperationCompleted Is Nothing) Then
            Me.RenderReportOperationCompleted = AddressOf Me.OnRenderReportOperationCompleted
        End If
        ' The argument order must match RenderReport above.
        Me.InvokeAsync("RenderReport", New Object() {Serial, ReportName, ParamName, ParamValue}, Me.RenderReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnRenderReportOperationCompleted(ByVal arg As Object)
        ' Skips raising when nobody listens.
        If (Not (Me.RenderReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The rendered output reaches handlers inside RenderReportCompletedEventArgs.
            RaiseEvent RenderReportCompleted(Me, New RenderReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RenderReportEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RenderReportEx(ByVal Serial As String, ByVal ReportName As String, ByVal ParamName As String, ByVal ParamValue As String) As String
        ' Takes the same four values as RenderReport but calls the RenderReportEx operation, so
        ' only the name string differs in the request.
        Dim results() As Object = Me.Invoke("RenderReportEx", New Object() {Serial, ReportName, ParamName, ParamValue})
        ' Returns the reply string unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RenderReportExAsync(ByVal Serial As String, ByVal ReportName As String, ByVal ParamName As String, ByVal ParamValue As String)
        ' Forwards with no user state.
        Me.RenderReportExAsync(Serial, ReportName, ParamName, ParamValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RenderReportExAsync(ByVal Serial As String, ByVal ReportName As String, ByVal ParamName As String, ByVal ParamValue As String, ByVal userState As Object)
        ' The RenderReportEx delegate is kept separate from RenderReport's, so each event fires
        ' only for its own operation.
        If (Me.RenderReportExOperationCompleted Is Nothing) Then
            Me.RenderReportExOperationCompleted = AddressOf Me.OnRenderReportExOperationCompleted
        End If
        ' The four values must keep the order used in RenderReportEx above.
        Me.InvokeAsync("RenderReportEx", New Object() {Serial, ReportName, ParamName, ParamValue}, Me.RenderReportExOperationCompleted, userState)
    End Sub
    
    Private Sub OnRenderReportExOperationCompleted(ByVal arg As Object)
        ' The event is raised only when RenderReportExCompleted has a handler.
        If (Not (Me.RenderReportExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState to handlers unchanged.
            RaiseEvent RenderReportExCompleted(Me, New RenderReportExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
