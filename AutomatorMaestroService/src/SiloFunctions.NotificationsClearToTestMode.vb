' Calls a remote SOAP service that handles notification clearing, scans, snitch status, site,
' asset and manager data, diagnostics and test mode. Operations come as a blocking function and an
' asynchronous pair. A blocking call packs its arguments into an object array in parameter order,
' passes it to the inherited Invoke under the operation's name, and converts the first returned
' element to the declared type. An asynchronous call caches a completion delegate in that
' operation's field on first use. It starts InvokeAsync with the same array and an optional caller
' token, and the delegate later raises the matching event only if a handler is attached.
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
    ''' Completion callback for asynchronous WifiLocation requests. The base class hands it an
    ''' InvokeCompletedEventArgs whose Results array carries the decoded reply, so the cast below
    ''' only restores the static type.
    ''' </summary>
    Private Sub OnWifiLocationOperationCompleted(ByVal arg As Object)
        ' WifiLocationCompletedEvent is the hidden delegate field Visual Basic creates for the
        ' WifiLocationCompleted event. It is Nothing when nobody has subscribed, and the reply,
        ' including any Error, is then dropped without notice.
        If (Not (Me.WifiLocationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged. A handler must look
            ' at Error and Cancelled itself, and can use UserState to match this completion to the
            ' call that started it.
            RaiseEvent WifiLocationCompleted(Me, New WifiLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NotificationsClear", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NotificationsClear(ByVal Serial As String, ByVal IDNotify As String, ByVal Password As String) As String
        ' Invoke serializes the array as a wrapped, literal body named after the operation, sends
        ' it and blocks until the reply arrives. The string must equal this function's name,
        ' because the base class finds the calling method's SOAP metadata by that name. The array
        ' must follow the parameter order, since values are matched to parameters by position. A
        ' SOAP fault is thrown as SoapException and a transport failure as WebException.
        Dim results() As Object = Me.Invoke("NotificationsClear", New Object() {Serial, IDNotify, Password})
        ' Slot 0 holds the operation's return value. Later slots would carry ByRef or out
        ' parameters, and this operation declares none. Under Option Strict Off the CType is a
        ' runtime conversion, and if results(0) is Nothing the function returns Nothing, not an
        ' empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub NotificationsClearAsync(ByVal Serial As String, ByVal IDNotify As String, ByVal Password As String)
        ' Supplies Nothing as the caller token, so the completion handler cannot tell overlapping
        ' NotificationsClear calls apart. Use the overload below with a distinct userState when
        ' several calls may run at once.
        Me.NotificationsClearAsync(Serial, IDNotify, Password, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub NotificationsClearAsync(ByVal Serial As String, ByVal IDNotify As String, ByVal Password As String, ByVal userState As Object)
        ' The delegate is created on first use and stored in the field, so every later call on
        ' this instance reuses the same callback object instead of allocating a new one.
        If (Me.NotificationsClearOperationCompleted Is Nothing) Then
            Me.NotificationsClearOperationCompleted = AddressOf Me.OnNotificationsClearOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply has been decoded, the stored callback is
        ' posted through the synchronization context captured at this call, so in a UI application
        ' the completion event runs on the thread that started the request.
        Me.InvokeAsync("NotificationsClear", New Object() {Serial, IDNotify, Password}, Me.NotificationsClearOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives each finished NotificationsClear request. No event arguments are allocated unless a
    ''' handler exists.
    ''' </summary>
    Private Sub OnNotificationsClearOperationCompleted(ByVal arg As Object)
        If (Not (Me.NotificationsClearCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This method does not inspect Error or Cancelled. Success, failure and cancellation
            ' all reach the handler in the same way, and the handler has to tell them apart.
            RaiseEvent NotificationsClearCompleted(Me, New NotificationsClearCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ManageScan", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ManageScan(ByVal Serial As String, ByVal Barcode As String, ByVal Qty As String, ByVal Reason As String, ByVal Bins As String, ByVal Password As String) As String
        ' Six strings travel in this order: Serial, Barcode, Qty, Reason, Bins, Password. Qty goes
        ' as text, so a caller holding the number 3 sends "3", and any number formatting is the
        ' caller's job.
        Dim results() As Object = Me.Invoke("ManageScan", New Object() {Serial, Barcode, Qty, Reason, Bins, Password})
        ' The reply is returned as plain text; this proxy gives it no further meaning or
        ' validation.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ManageScanAsync(ByVal Serial As String, ByVal Barcode As String, ByVal Qty As String, ByVal Reason As String, ByVal Bins As String, ByVal Password As String)
        ' Forwards with a Nothing token, like every other short asynchronous overload in this
        ' class.
        Me.ManageScanAsync(Serial, Barcode, Qty, Reason, Bins, Password, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ManageScanAsync(ByVal Serial As String, ByVal Barcode As String, ByVal Qty As String, ByVal Reason As String, ByVal Bins As String, ByVal Password As String, ByVal userState As Object)
        ' ManageScanOperationCompleted is shared by every ManageScan request made through this
        ' instance. It only points back to OnManageScanOperationCompleted, and per-call data
        ' travels in userState instead.
        If (Me.ManageScanOperationCompleted Is Nothing) Then
            Me.ManageScanOperationCompleted = AddressOf Me.OnManageScanOperationCompleted
        End If
        ' A fresh argument array is built for each call, so two overlapping requests never share
        ' or overwrite each other's parameter list.
        Me.InvokeAsync("ManageScan", New Object() {Serial, Barcode, Qty, Reason, Bins, Password}, Me.ManageScanOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised once per finished ManageScan request. Nothing here orders completions, so with
    ''' several requests in flight a handler should rely on UserState rather than on arrival order.
    ''' </summary>
    Private Sub OnManageScanOperationCompleted(ByVal arg As Object)
        If (Not (Me.ManageScanCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on whatever thread the posted callback runs on, as set up by
            ' InvokeAsync above.
            RaiseEvent ManageScanCompleted(Me, New ManageScanCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SnitchLive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SnitchLive(ByVal Serial As String) As Integer
        ' SnitchLive is the only operation in this class whose reply is declared as Integer rather
        ' than String.
        Dim results() As Object = Me.Invoke("SnitchLive", New Object() {Serial})
        ' CType converts the boxed reply to Integer. If results(0) were Nothing the result would
        ' be 0, so a missing value and a real 0 look the same to the caller; a reply of 7 comes
        ' back as 7.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SnitchLiveAsync(ByVal Serial As String)
        ' Same short form as the other overloads: no caller token, so overlapping SnitchLive calls
        ' share the Nothing token.
        Me.SnitchLiveAsync(Serial, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SnitchLiveAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.SnitchLiveOperationCompleted Is Nothing) Then
            Me.SnitchLiveOperationCompleted = AddressOf Me.OnSnitchLiveOperationCompleted
        End If
        ' Serial is the sole argument, so the array has one element. Adding a parameter to this
        ' operation means changing this array, the blocking call's array and all three signatures
        ' together.
        Me.InvokeAsync("SnitchLive", New Object() {Serial}, Me.SnitchLiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnSnitchLiveOperationCompleted(ByVal arg As Object)
        ' Without a subscribed handler, an asynchronous SnitchLive reply, including any exception
        ' it carried, is discarded here.
        If (Not (Me.SnitchLiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed over; no Integer conversion happens in this
            ' callback.
            RaiseEvent SnitchLiveCompleted(Me, New SnitchLiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Snitches", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Snitches(ByVal Serial As String) As String
        ' Same one-argument shape as SnitchLive, but the reply is converted to String.
        Dim results() As Object = Me.Invoke("Snitches", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SnitchesAsync(ByVal Serial As String)
        ' Delegates to the two-argument overload, passing Nothing as userState.
        Me.SnitchesAsync(Serial, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SnitchesAsync(ByVal Serial As String, ByVal userState As Object)
        ' Builds the Snitches callback once per instance; later calls find the field set and skip
        ' this step.
        If (Me.SnitchesOperationCompleted Is Nothing) Then
            Me.SnitchesOperationCompleted = AddressOf Me.OnSnitchesOperationCompleted
        End If
        ' The operation name string here must match the one used by the blocking Snitches call, or
        ' the asynchronous request would target a different method's metadata.
        Me.InvokeAsync("Snitches", New Object() {Serial}, Me.SnitchesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSnitchesOperationCompleted(ByVal arg As Object)
        If (Not (Me.SnitchesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the completion data unchanged to subscribers of SnitchesCompleted.
            RaiseEvent SnitchesCompleted(Me, New SnitchesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SnitchUpdate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SnitchUpdate(ByVal Serial As String) As String
        ' Takes only Serial and returns the reply as text, with the same blocking behaviour and
        ' exceptions as the other synchronous calls.
        Dim results() As Object = Me.Invoke("SnitchUpdate", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SnitchUpdateAsync(ByVal Serial As String)
        Me.SnitchUpdateAsync(Serial, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SnitchUpdateAsync(ByVal Serial As String, ByVal userState As Object)
        ' Lazily binds the SnitchUpdate completion delegate so repeated asynchronous updates reuse
        ' one callback.
        If (Me.SnitchUpdateOperationCompleted Is Nothing) Then
            Me.SnitchUpdateOperationCompleted = AddressOf Me.OnSnitchUpdateOperationCompleted
        End If
        ' Starts the request without waiting; the SnitchUpdateCompleted event is the only way to
        ' observe its result or failure.
        Me.InvokeAsync("SnitchUpdate", New Object() {Serial}, Me.SnitchUpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnSnitchUpdateOperationCompleted(ByVal arg As Object)
        If (Not (Me.SnitchUpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when SnitchUpdateCompletedEvent is non-Nothing, as checked just above.
            RaiseEvent SnitchUpdateCompleted(Me, New SnitchUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SnitchSetLive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SnitchSetLive(ByVal Serial As String, ByVal Live As String) As String
        ' Live is sent as a string, not as a Boolean or Integer, so the values the service accepts
        ' form a text contract that nothing here checks.
        Dim results() As Object = Me.Invoke("SnitchSetLive", New Object() {Serial, Live})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SnitchSetLiveAsync(ByVal Serial As String, ByVal Live As String)
        ' Passes Nothing as userState to the three-argument overload.
        Me.SnitchSetLiveAsync(Serial, Live, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SnitchSetLiveAsync(ByVal Serial As String, ByVal Live As String, ByVal userState As Object)
        If (Me.SnitchSetLiveOperationCompleted Is Nothing) Then
            Me.SnitchSetLiveOperationCompleted = AddressOf Me.OnSnitchSetLiveOperationCompleted
        End If
        ' Serial and Live are packed in declaration order; swapping them would send each value
        ' under the other's element.
        Me.InvokeAsync("SnitchSetLive", New Object() {Serial, Live}, Me.SnitchSetLiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnSnitchSetLiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.SnitchSetLiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers to SnitchSetLiveCompleted get the finished request's data, including
            ' UserState.
            RaiseEvent SnitchSetLiveCompleted(Me, New SnitchSetLiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SSPAssets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SSPAssets(ByVal IDStructure As String, ByVal Password As String) As String
        ' Keyed by IDStructure instead of Serial; Password travels as the second element of the
        ' same array.
        Dim results() As Object = Me.Invoke("SSPAssets", New Object() {IDStructure, Password})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SSPAssetsAsync(ByVal IDStructure As String, ByVal Password As String)
        Me.SSPAssetsAsync(IDStructure, Password, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SSPAssetsAsync(ByVal IDStructure As String, ByVal Password As String, ByVal userState As Object)
        If (Me.SSPAssetsOperationCompleted Is Nothing) Then
            Me.SSPAssetsOperationCompleted = AddressOf Me.OnSSPAssetsOperationCompleted
        End If
        ' The same two values, in the same order as the blocking call, go to InvokeAsync along
        ' with the cached callback and the caller token.
        Me.InvokeAsync("SSPAssets", New Object() {IDStructure, Password}, Me.SSPAssetsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSSPAssetsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SSPAssetsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises SSPAssetsCompleted with all four pieces of completion data taken straight
            ' from invokeArgs.
            RaiseEvent SSPAssetsCompleted(Me, New SSPAssetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SSPSites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SSPSites(ByVal Serial As String) As String
        ' One-argument lookup by Serial; the reply comes back as a string.
        Dim results() As Object = Me.Invoke("SSPSites", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SSPSitesAsync(ByVal Serial As String)
        Me.SSPSitesAsync(Serial, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SSPSitesAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.SSPSitesOperationCompleted Is Nothing) Then
            Me.SSPSitesOperationCompleted = AddressOf Me.OnSSPSitesOperationCompleted
        End If
        ' Starts SSPSites asynchronously; the caller must be subscribed to SSPSitesCompleted
        ' before the reply arrives or it is lost.
        Me.InvokeAsync("SSPSites", New Object() {Serial}, Me.SSPSitesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSSPSitesOperationCompleted(ByVal arg As Object)
        If (Not (Me.SSPSitesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SSPSitesCompleted(Me, New SSPSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ManagerReports", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ManagerReports(ByVal Serial As String) As String
        ' Sends only Serial and returns the reply as text.
        Dim results() As Object = Me.Invoke("ManagerReports", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ManagerReportsAsync(ByVal Serial As String)
        Me.ManagerReportsAsync(Serial, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ManagerReportsAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.ManagerReportsOperationCompleted Is Nothing) Then
            Me.ManagerReportsOperationCompleted = AddressOf Me.OnManagerReportsOperationCompleted
        End If
        ' Uses the cached ManagerReports callback, created on first use by the check just above.
        Me.InvokeAsync("ManagerReports", New Object() {Serial}, Me.ManagerReportsOperationCompleted, userState)
    End Sub
    
    Private Sub OnManagerReportsOperationCompleted(ByVal arg As Object)
        If (Not (Me.ManagerReportsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ManagerReportsCompleted(Me, New ManagerReportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ManagerDisciplines", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ManagerDisciplines(ByVal Serial As String) As String
        ' Same single-argument shape as ManagerReports, under its own operation name.
        Dim results() As Object = Me.Invoke("ManagerDisciplines", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ManagerDisciplinesAsync(ByVal Serial As String)
        Me.ManagerDisciplinesAsync(Serial, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ManagerDisciplinesAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.ManagerDisciplinesOperationCompleted Is Nothing) Then
            Me.ManagerDisciplinesOperationCompleted = AddressOf Me.OnManagerDisciplinesOperationCompleted
        End If
        Me.InvokeAsync("ManagerDisciplines", New Object() {Serial}, Me.ManagerDisciplinesOperationCompleted, userState)
    End Sub
    
    Private Sub OnManagerDisciplinesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ManagerDisciplinesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards ManagerDisciplines completion data unchanged to subscribers.
            RaiseEvent ManagerDisciplinesCompleted(Me, New ManagerDisciplinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ManagerSites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ManagerSites(ByVal Site As String) As String
        ' Takes a Site value where its neighbours take Serial. Under the wrapped style the
        ' parameter name becomes the XML element name, so renaming Site would also rename the
        ' element the service receives.
        Dim results() As Object = Me.Invoke("ManagerSites", New Object() {Site})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ManagerSitesAsync(ByVal Site As String)
        Me.ManagerSitesAsync(Site, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ManagerSitesAsync(ByVal Site As String, ByVal userState As Object)
        If (Me.ManagerSitesOperationCompleted Is Nothing) Then
            Me.ManagerSitesOperationCompleted = AddressOf Me.OnManagerSitesOperationCompleted
        End If
        ' The array order and operation name must match the blocking ManagerSites call so both
        ' paths send identical requests.
        Me.InvokeAsync("ManagerSites", New Object() {Site}, Me.ManagerSitesOperationCompleted, userState)
    End Sub
    
    Private Sub OnManagerSitesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ManagerSitesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ManagerSitesCompleted(Me, New ManagerSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ManagerData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ManagerData(ByVal IDSite As String, ByVal Discipline As String) As String
        ' Two strings, IDSite then Discipline, are sent in that order and matched by position to
        ' the declared parameters.
        Dim results() As Object = Me.Invoke("ManagerData", New Object() {IDSite, Discipline})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ManagerDataAsync(ByVal IDSite As String, ByVal Discipline As String)
        Me.ManagerDataAsync(IDSite, Discipline, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ManagerDataAsync(ByVal IDSite As String, ByVal Discipline As String, ByVal userState As Object)
        If (Me.ManagerDataOperationCompleted Is Nothing) Then
            Me.ManagerDataOperationCompleted = AddressOf Me.OnManagerDataOperationCompleted
        End If
        ' Starts ManagerData without blocking; its reply reaches callers only through
        ' ManagerDataCompleted.
        Me.InvokeAsync("ManagerData", New Object() {IDSite, Discipline}, Me.ManagerDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnManagerDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.ManagerDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ManagerDataCompleted(Me, New ManagerDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EPMSites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EPMSites(ByVal Serial As String) As String
        ' Single Serial argument, string reply, blocking until the service answers or the request
        ' fails.
        Dim results() As Object = Me.Invoke("EPMSites", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EPMSitesAsync(ByVal Serial As String)
        Me.EPMSitesAsync(Serial, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EPMSitesAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.EPMSitesOperationCompleted Is Nothing) Then
            Me.EPMSitesOperationCompleted = AddressOf Me.OnEPMSitesOperationCompleted
        End If
        ' Uses the EPMSites callback cached in its own field, separate from every other
        ' operation's callback.
        Me.InvokeAsync("EPMSites", New Object() {Serial}, Me.EPMSitesOperationCompleted, userState)
    End Sub
    
    Private Sub OnEPMSitesOperationCompleted(ByVal arg As Object)
        If (Not (Me.EPMSitesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EPMSitesCompleted(Me, New EPMSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SSPSiteID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SSPSiteID(ByVal UnitName As String, ByVal Password As String) As String
        ' Identified by UnitName rather than Serial; both values are sent as strings in
        ' declaration order.
        Dim results() As Object = Me.Invoke("SSPSiteID", New Object() {UnitName, Password})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SSPSiteIDAsync(ByVal UnitName As String, ByVal Password As String)
        Me.SSPSiteIDAsync(UnitName, Password, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SSPSiteIDAsync(ByVal UnitName As String, ByVal Password As String, ByVal userState As Object)
        If (Me.SSPSiteIDOperationCompleted Is Nothing) Then
            Me.SSPSiteIDOperationCompleted = AddressOf Me.OnSSPSiteIDOperationCompleted
        End If
        ' UnitName and Password travel in the same order as in the blocking SSPSiteID call.
        Me.InvokeAsync("SSPSiteID", New Object() {UnitName, Password}, Me.SSPSiteIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnSSPSiteIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.SSPSiteIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SSPSiteIDCompleted(Me, New SSPSiteIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SSPSiteStats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SSPSiteStats(ByVal IDStructure As String, ByVal Password As String) As String
        ' Takes IDStructure and Password, the same pair SSPAssets takes, but targets a different
        ' operation name.
        Dim results() As Object = Me.Invoke("SSPSiteStats", New Object() {IDStructure, Password})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SSPSiteStatsAsync(ByVal IDStructure As String, ByVal Password As String)
        Me.SSPSiteStatsAsync(IDStructure, Password, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SSPSiteStatsAsync(ByVal IDStructure As String, ByVal Password As String, ByVal userState As Object)
        If (Me.SSPSiteStatsOperationCompleted Is Nothing) Then
            Me.SSPSiteStatsOperationCompleted = AddressOf Me.OnSSPSiteStatsOperationCompleted
        End If
        ' Starts the SSPSiteStats request; the caller's userState comes back unchanged in the
        ' completion event.
        Me.InvokeAsync("SSPSiteStats", New Object() {IDStructure, Password}, Me.SSPSiteStatsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSSPSiteStatsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SSPSiteStatsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SSPSiteStatsCompleted(Me, New SSPSiteStatsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SSPDiagnostics", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SSPDiagnostics(ByVal Asset As String, ByVal Password As String) As String
        ' Sends Asset and Password and blocks for a string reply; failures surface as exceptions
        ' from Invoke.
        Dim results() As Object = Me.Invoke("SSPDiagnostics", New Object() {Asset, Password})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SSPDiagnosticsAsync(ByVal Asset As String, ByVal Password As String)
        Me.SSPDiagnosticsAsync(Asset, Password, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SSPDiagnosticsAsync(ByVal Asset As String, ByVal Password As String, ByVal userState As Object)
        ' Creates the SSPDiagnostics callback only when the field is still Nothing, so the first
        ' asynchronous call pays that cost once.
        If (Me.SSPDiagnosticsOperationCompleted Is Nothing) Then
            Me.SSPDiagnosticsOperationCompleted = AddressOf Me.OnSSPDiagnosticsOperationCompleted
        End If
        Me.InvokeAsync("SSPDiagnostics", New Object() {Asset, Password}, Me.SSPDiagnosticsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after an asynchronous SSPDiagnostics request ends, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub OnSSPDiagnosticsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SSPDiagnosticsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SSPDiagnosticsCompleted(Me, New SSPDiagnosticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SSPStats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SSPStats(ByVal Password As String) As String
        ' Password is the only argument, so the array holds a single element.
        Dim results() As Object = Me.Invoke("SSPStats", New Object() {Password})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SSPStatsAsync(ByVal Password As String)
        Me.SSPStatsAsync(Password, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SSPStatsAsync(ByVal Password As String, ByVal userState As Object)
        ' Binds the SSPStats completion delegate on first use, as the other operations do.
        If (Me.SSPStatsOperationCompleted Is Nothing) Then
            Me.SSPStatsOperationCompleted = AddressOf Me.OnSSPStatsOperationCompleted
        End If
        Me.InvokeAsync("SSPStats", New Object() {Password}, Me.SSPStatsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Without a subscriber to SSPStatsCompleted the reply and any error are dropped here.
    ''' </summary>
    Private Sub OnSSPStatsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SSPStatsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SSPStatsCompleted(Me, New SSPStatsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestMode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function TestMode(ByVal UnitName As String, ByVal State As Integer) As String
        ' State is the only Integer argument in this class. It is boxed into the Object array and
        ' serialized as an XML int, so a State of 1 travels as the text 1.
        Dim results() As Object = Me.Invoke("TestMode", New Object() {UnitName, State})
        ' The reply is converted to String, and if results(0) is Nothing the function returns
        ' Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub TestModeAsync(ByVal UnitName As String, ByVal State As Integer)
        ' Delegates to the overload that takes a userState, passing Nothing, so overlapping
        ' TestMode calls started this way cannot be told apart in their completion events.
        Me.TestModeAsync(UnitName, State, Nothing)
    End Sub
    
End Class
