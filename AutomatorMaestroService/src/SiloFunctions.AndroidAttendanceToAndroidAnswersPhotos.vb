' Acts as a SOAP client for a remote web service, exposing each remote operation in three forms. A
' blocking function passes its arguments in order to Invoke and returns the service's string
' reply. A pair of Async overloads start the same call without waiting. A private completion
' routine turns the finished call into a typed Completed event. Each operation's callback delegate
' is a field that is created on the first async call and reused afterwards. Callers must subscribe
' to an operation's Completed event before starting it asynchronously, because a reply that
' arrives with no subscriber is dropped.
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
    ''' Completion routine for the persons operation, handed to InvokeAsync as its callback. It runs
    ''' once per finished call and wraps the raw results for the AndroidPersonsCompleted event.
    ''' </summary>
    Private Sub OnAndroidPersonsOperationCompleted(ByVal arg As Object)
        ' Reads the event's backing field, so when nobody has subscribed the reply is discarded
        ' without building any event arguments.
        If (Not (Me.AndroidPersonsCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes InvokeCompletedEventArgs as the callback's single
            ' argument, so this narrowing cast holds for every call routed here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. A failed or
            ' cancelled call still raises the event, so a handler has to check Error and Cancelled
            ' before trusting the result.
            RaiseEvent AndroidPersonsCompleted(Me, New AndroidPersonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first string is sent as the SOAPAction header, and both namespaces qualify the request
    ''' and response wrapper elements. With literal use and wrapped style, the parameter names below
    ''' become the child element names, so renaming a parameter changes the message the service
    ''' receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidAttendance", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidAttendance(ByVal ID As String, ByVal OnDuty As String, ByVal OffDuty As String, ByVal Leave As String, ByVal IDUser As String) As String
        ' Invoke blocks until the reply arrives. A SOAP fault from the service is thrown as a
        ' SoapException and a transport failure as a WebException; neither is returned as a value.
        ' Invoke matches array items to the signature's parameters by position, so the order here
        ' must follow the signature.
        Dim results() As Object = Me.Invoke("AndroidAttendance", New Object() {ID, OnDuty, OffDuty, Leave, IDUser})
        ' None of these operations has ByRef parameters, so the reply array holds only the return
        ' value, at index 0. A missing or nil reply element leaves it Nothing, and the conversion
        ' passes that through as a null string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short overload for callers who do not need to tell concurrent calls apart; it supplies
    ''' Nothing as the user state.
    ''' </summary>
    Public Overloads Sub AndroidAttendanceAsync(ByVal ID As String, ByVal OnDuty As String, ByVal OffDuty As String, ByVal Leave As String, ByVal IDUser As String)
        Me.AndroidAttendanceAsync(ID, OnDuty, OffDuty, Leave, IDUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call and returns at once. The reply is delivered later through
    ''' AndroidAttendanceCompleted, which carries userState back as UserState so a handler can match
    ''' it to this request.
    ''' </summary>
    Public Overloads Sub AndroidAttendanceAsync(ByVal ID As String, ByVal OnDuty As String, ByVal OffDuty As String, ByVal Leave As String, ByVal IDUser As String, ByVal userState As Object)
        ' The callback delegate is created only on the first async call and kept in the field, so
        ' later calls reuse one delegate instead of allocating a new one each time.
        If (Me.AndroidAttendanceOperationCompleted Is Nothing) Then
            Me.AndroidAttendanceOperationCompleted = AddressOf Me.OnAndroidAttendanceOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking call. The completion
        ' routine runs through the asynchronous operation captured at this point, so in a UI
        ' context the event is raised on the thread that started the call.
        Me.InvokeAsync("AndroidAttendance", New Object() {ID, OnDuty, OffDuty, Leave, IDUser}, Me.AndroidAttendanceOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Follows the same steps as the persons routine: it skips the work when nobody listens, and
    ''' otherwise wraps the invoke results in the attendance event-argument type.
    ''' </summary>
    Private Sub OnAndroidAttendanceOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidAttendanceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidAttendanceCompleted(Me, New AndroidAttendanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlElement attribute on the last parameter renames it on the wire, so the service sees
    ''' an element called Observation even though the VB parameter is Observation1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidObservations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidObservations(ByVal IDUser As String, ByVal IDStructure As String, ByVal IDObservationType As String, ByVal IDObservationClass As String, ByVal ObservationDate As String, <System.Xml.Serialization.XmlElementAttribute("Observation")> ByVal Observation1 As String) As String
        ' Observation1 goes into the sixth slot. Because array items are mapped to parameters by
        ' position, the renamed element still lands where the service expects it.
        Dim results() As Object = Me.Invoke("AndroidObservations", New Object() {IDUser, IDStructure, IDObservationType, IDObservationClass, ObservationDate, Observation1})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Delegates to the full overload with a Nothing user state, like every short Async overload in
    ''' this class.
    ''' </summary>
    Public Overloads Sub AndroidObservationsAsync(ByVal IDUser As String, ByVal IDStructure As String, ByVal IDObservationType As String, ByVal IDObservationClass As String, ByVal ObservationDate As String, ByVal Observation1 As String)
        Me.AndroidObservationsAsync(IDUser, IDStructure, IDObservationType, IDObservationClass, ObservationDate, Observation1, Nothing)
    End Sub
    
    ''' <summary>
    ''' This overload carries no XmlElement attribute. InvokeAsync looks the operation up by the
    ''' name AndroidObservations and serializes it from the attributed function above, so the last
    ''' value still goes out as Observation.
    ''' </summary>
    Public Overloads Sub AndroidObservationsAsync(ByVal IDUser As String, ByVal IDStructure As String, ByVal IDObservationType As String, ByVal IDObservationClass As String, ByVal ObservationDate As String, ByVal Observation1 As String, ByVal userState As Object)
        If (Me.AndroidObservationsOperationCompleted Is Nothing) Then
            Me.AndroidObservationsOperationCompleted = AddressOf Me.OnAndroidObservationsOperationCompleted
        End If
        ' The argument order must stay identical to the blocking call's array; a mismatch would
        ' send values under the wrong element names.
        Me.InvokeAsync("AndroidObservations", New Object() {IDUser, IDStructure, IDObservationType, IDObservationClass, ObservationDate, Observation1}, Me.AndroidObservationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises AndroidObservationsCompleted only when a handler is attached; otherwise the finished
    ''' call's results are simply let go.
    ''' </summary>
    Private Sub OnAndroidObservationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidObservationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidObservationsCompleted(Me, New AndroidObservationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The three values that make up a log entry are all strings. TimeStamp travels as whatever
    ''' text the caller formats, because no date type is declared for it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidLogs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidLogs(ByVal IDUser As String, ByVal Activity As String, ByVal TimeStamp As String) As String
        ' Sends the three strings in signature order and blocks until the service's reply string
        ' is back.
        Dim results() As Object = Me.Invoke("AndroidLogs", New Object() {IDUser, Activity, TimeStamp})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state to the full overload.
    ''' </summary>
    Public Overloads Sub AndroidLogsAsync(ByVal IDUser As String, ByVal Activity As String, ByVal TimeStamp As String)
        Me.AndroidLogsAsync(IDUser, Activity, TimeStamp, Nothing)
    End Sub
    
    ''' <summary>
    ''' Shares the lazily created AndroidLogsOperationCompleted delegate across all async log calls
    ''' made through this instance.
    ''' </summary>
    Public Overloads Sub AndroidLogsAsync(ByVal IDUser As String, ByVal Activity As String, ByVal TimeStamp As String, ByVal userState As Object)
        If (Me.AndroidLogsOperationCompleted Is Nothing) Then
            Me.AndroidLogsOperationCompleted = AddressOf Me.OnAndroidLogsOperationCompleted
        End If
        ' Returns before the request completes; the reply reaches callers only through
        ' AndroidLogsCompleted.
        Me.InvokeAsync("AndroidLogs", New Object() {IDUser, Activity, TimeStamp}, Me.AndroidLogsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Any error or cancellation of the log call arrives in the event arguments rather than as an
    ''' exception, so a handler must inspect Error.
    ''' </summary>
    Private Sub OnAndroidLogsOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidLogsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidLogsCompleted(Me, New AndroidLogsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The license, capture-point and job-card lookups each take a single Serial string and return
    ''' one reply string. Any structure inside that reply has to be parsed by the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidLicense", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidLicense(ByVal Serial As String) As String
        ' Serial is wrapped in a one-element array, which is the positional form Invoke expects
        ' even for a single argument.
        Dim results() As Object = Me.Invoke("AndroidLicense", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Shorthand for the full overload, leaving the user state as Nothing.
    ''' </summary>
    Public Overloads Sub AndroidLicenseAsync(ByVal Serial As String)
        Me.AndroidLicenseAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is handed to InvokeAsync untouched and comes back as UserState on the completed
    ''' event.
    ''' </summary>
    Public Overloads Sub AndroidLicenseAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.AndroidLicenseOperationCompleted Is Nothing) Then
            Me.AndroidLicenseOperationCompleted = AddressOf Me.OnAndroidLicenseOperationCompleted
        End If
        ' The delegate field checked just above is what InvokeAsync will call when the license
        ' reply or failure arrives.
        Me.InvokeAsync("AndroidLicense", New Object() {Serial}, Me.AndroidLicenseOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Skips building AndroidLicenseCompletedEventArgs when no handler is attached to
    ''' AndroidLicenseCompleted.
    ''' </summary>
    Private Sub OnAndroidLicenseOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidLicenseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidLicenseCompleted(Me, New AndroidLicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends only the Serial string; the reply string is returned without interpretation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidCapturePoints", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidCapturePoints(ByVal Serial As String) As String
        ' One-element argument array; the reply's first element is the only value returned.
        Dim results() As Object = Me.Invoke("AndroidCapturePoints", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AndroidCapturePointsAsync(ByVal Serial As String)
        Me.AndroidCapturePointsAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the capture-points callback on first use, then starts the non-blocking request.
    ''' </summary>
    Public Overloads Sub AndroidCapturePointsAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.AndroidCapturePointsOperationCompleted Is Nothing) Then
            Me.AndroidCapturePointsOperationCompleted = AddressOf Me.OnAndroidCapturePointsOperationCompleted
        End If
        ' The completion routine named below is invoked once when this request finishes, fails or
        ' is cancelled.
        Me.InvokeAsync("AndroidCapturePoints", New Object() {Serial}, Me.AndroidCapturePointsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the four invoke results into AndroidCapturePointsCompletedEventArgs only when
    ''' someone listens.
    ''' </summary>
    Private Sub OnAndroidCapturePointsOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidCapturePointsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidCapturePointsCompleted(Me, New AndroidCapturePointsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads job cards for a Serial. The companion update operation below also takes Serial as its
    ''' first argument.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidJobcards", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidJobcards(ByVal Serial As String) As String
        ' Blocks the calling thread for the full round trip, so it should not be called where the
        ' caller cannot wait.
        Dim results() As Object = Me.Invoke("AndroidJobcards", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AndroidJobcardsAsync(ByVal Serial As String)
        Me.AndroidJobcardsAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking counterpart of AndroidJobcards that reuses one callback delegate per client
    ''' instance.
    ''' </summary>
    Public Overloads Sub AndroidJobcardsAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.AndroidJobcardsOperationCompleted Is Nothing) Then
            Me.AndroidJobcardsOperationCompleted = AddressOf Me.OnAndroidJobcardsOperationCompleted
        End If
        Me.InvokeAsync("AndroidJobcards", New Object() {Serial}, Me.AndroidJobcardsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' A job-card reply with no subscriber to AndroidJobcardsCompleted is discarded here.
    ''' </summary>
    Private Sub OnAndroidJobcardsOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidJobcardsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidJobcardsCompleted(Me, New AndroidJobcardsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' IDIssue is declared Double, so the serializer writes it as an XML number: 42 goes out as 42
    ''' and 42.5 as 42.5. The other five values are plain strings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidJobcardsUpdate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidJobcardsUpdate(ByVal Serial As String, ByVal IDUser As String, ByVal IDIssue As Double, ByVal Started As String, ByVal Closed As String, ByVal Comments As String) As String
        ' IDIssue is boxed into the third slot of the array, and the order must match the six
        ' parameters of the signature.
        Dim results() As Object = Me.Invoke("AndroidJobcardsUpdate", New Object() {Serial, IDUser, IDIssue, Started, Closed, Comments})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes the six values through unchanged and adds a Nothing user state.
    ''' </summary>
    Public Overloads Sub AndroidJobcardsUpdateAsync(ByVal Serial As String, ByVal IDUser As String, ByVal IDIssue As Double, ByVal Started As String, ByVal Closed As String, ByVal Comments As String)
        Me.AndroidJobcardsUpdateAsync(Serial, IDUser, IDIssue, Started, Closed, Comments, Nothing)
    End Sub
    
    ''' <summary>
    ''' The async form takes the same Double for IDIssue, so both paths send an identical message
    ''' for the same values.
    ''' </summary>
    Public Overloads Sub AndroidJobcardsUpdateAsync(ByVal Serial As String, ByVal IDUser As String, ByVal IDIssue As Double, ByVal Started As String, ByVal Closed As String, ByVal Comments As String, ByVal userState As Object)
        If (Me.AndroidJobcardsUpdateOperationCompleted Is Nothing) Then
            Me.AndroidJobcardsUpdateOperationCompleted = AddressOf Me.OnAndroidJobcardsUpdateOperationCompleted
        End If
        ' Uses the same six-item order as the blocking update so the service receives the same
        ' element layout.
        Me.InvokeAsync("AndroidJobcardsUpdate", New Object() {Serial, IDUser, IDIssue, Started, Closed, Comments}, Me.AndroidJobcardsUpdateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the update outcome for AndroidJobcardsUpdateCompleted; when a failure occurred, the
    ''' event still fires with Error set.
    ''' </summary>
    Private Sub OnAndroidJobcardsUpdateOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidJobcardsUpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidJobcardsUpdateCompleted(Me, New AndroidJobcardsUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Qty is a string rather than a number, so the quantity is sent exactly as the caller formats
    ''' it, with no numeric check on the client side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidWaste", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidWaste(ByVal IDUser As String, ByVal UnitName As String, ByVal Location As String, ByVal Material As String, ByVal DateStamp As String, ByVal Qty As String) As String
        ' The six strings are placed in signature order before the blocking call.
        Dim results() As Object = Me.Invoke("AndroidWaste", New Object() {IDUser, UnitName, Location, Material, DateStamp, Qty})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Adds a Nothing user state and defers to the full waste overload.
    ''' </summary>
    Public Overloads Sub AndroidWasteAsync(ByVal IDUser As String, ByVal UnitName As String, ByVal Location As String, ByVal Material As String, ByVal DateStamp As String, ByVal Qty As String)
        Me.AndroidWasteAsync(IDUser, UnitName, Location, Material, DateStamp, Qty, Nothing)
    End Sub
    
    ''' <summary>
    ''' Prepares the waste callback once per instance before the request is queued.
    ''' </summary>
    Public Overloads Sub AndroidWasteAsync(ByVal IDUser As String, ByVal UnitName As String, ByVal Location As String, ByVal Material As String, ByVal DateStamp As String, ByVal Qty As String, ByVal userState As Object)
        If (Me.AndroidWasteOperationCompleted Is Nothing) Then
            Me.AndroidWasteOperationCompleted = AddressOf Me.OnAndroidWasteOperationCompleted
        End If
        ' Returns immediately; results arrive only through AndroidWasteCompleted.
        Me.InvokeAsync("AndroidWaste", New Object() {IDUser, UnitName, Location, Material, DateStamp, Qty}, Me.AndroidWasteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Without a handler on AndroidWasteCompleted, the finished waste call produces no visible
    ''' effect on the client.
    ''' </summary>
    Private Sub OnAndroidWasteOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidWasteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidWasteCompleted(Me, New AndroidWasteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Eleven string fields describe one capture. A parameter named MyGUID also appears on
    ''' AndroidCaptureData below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidCaptures", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidCaptures(ByVal IDUser As String, ByVal UnitName As String, ByVal MyGUID As String, ByVal Name As String, ByVal Surname As String, ByVal ID As String, ByVal CaptureType As String, ByVal Company As String, ByVal CompanyType As String, ByVal Address As String, ByVal Captured As String) As String
        ' All eleven values are strings and are mapped by position. Swapping two of them, such as
        ' Name and Surname, would still compile, but it would send each value under the other's
        ' element name.
        Dim results() As Object = Me.Invoke("AndroidCaptures", New Object() {IDUser, UnitName, MyGUID, Name, Surname, ID, CaptureType, Company, CompanyType, Address, Captured})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards the eleven values with a Nothing user state.
    ''' </summary>
    Public Overloads Sub AndroidCapturesAsync(ByVal IDUser As String, ByVal UnitName As String, ByVal MyGUID As String, ByVal Name As String, ByVal Surname As String, ByVal ID As String, ByVal CaptureType As String, ByVal Company As String, ByVal CompanyType As String, ByVal Address As String, ByVal Captured As String)
        Me.AndroidCapturesAsync(IDUser, UnitName, MyGUID, Name, Surname, ID, CaptureType, Company, CompanyType, Address, Captured, Nothing)
    End Sub
    
    ''' <summary>
    ''' Because the argument list is this long, supplying a distinct userState is the simplest way
    ''' for a handler to tell overlapping capture calls apart.
    ''' </summary>
    Public Overloads Sub AndroidCapturesAsync(ByVal IDUser As String, ByVal UnitName As String, ByVal MyGUID As String, ByVal Name As String, ByVal Surname As String, ByVal ID As String, ByVal CaptureType As String, ByVal Company As String, ByVal CompanyType As String, ByVal Address As String, ByVal Captured As String, ByVal userState As Object)
        If (Me.AndroidCapturesOperationCompleted Is Nothing) Then
            Me.AndroidCapturesOperationCompleted = AddressOf Me.OnAndroidCapturesOperationCompleted
        End If
        ' This array must keep exactly the order used by the blocking call's array above.
        Me.InvokeAsync("AndroidCaptures", New Object() {IDUser, UnitName, MyGUID, Name, Surname, ID, CaptureType, Company, CompanyType, Address, Captured}, Me.AndroidCapturesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Packs the capture reply into AndroidCapturesCompletedEventArgs for subscribers, if any.
    ''' </summary>
    Private Sub OnAndroidCapturesOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidCapturesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidCapturesCompleted(Me, New AndroidCapturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one value for one point, keyed by IDPoint and accompanied by MyGUID. All three values
    ''' travel as strings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidCaptureData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidCaptureData(ByVal IDPoint As String, ByVal Value As String, ByVal MyGUID As String) As String
        ' Three-item array in signature order: IDPoint, Value, MyGUID.
        Dim results() As Object = Me.Invoke("AndroidCaptureData", New Object() {IDPoint, Value, MyGUID})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Uses Nothing as the user state.
    ''' </summary>
    Public Overloads Sub AndroidCaptureDataAsync(ByVal IDPoint As String, ByVal Value As String, ByVal MyGUID As String)
        Me.AndroidCaptureDataAsync(IDPoint, Value, MyGUID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the capture-data callback only on the first async request from this instance.
    ''' </summary>
    Public Overloads Sub AndroidCaptureDataAsync(ByVal IDPoint As String, ByVal Value As String, ByVal MyGUID As String, ByVal userState As Object)
        If (Me.AndroidCaptureDataOperationCompleted Is Nothing) Then
            Me.AndroidCaptureDataOperationCompleted = AddressOf Me.OnAndroidCaptureDataOperationCompleted
        End If
        ' Each call queues a separate request, so several capture-data values can be in flight at
        ' once, each completing through the same event.
        Me.InvokeAsync("AndroidCaptureData", New Object() {IDPoint, Value, MyGUID}, Me.AndroidCaptureDataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises AndroidCaptureDataCompleted once per finished request, in whatever order the replies
    ''' come back.
    ''' </summary>
    Private Sub OnAndroidCaptureDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidCaptureDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidCaptureDataCompleted(Me, New AndroidCaptureDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Basic, Headcount and Hourly are Integers, so they are sent as XML int values and must fit in
    ''' 32 bits. The unit name, date and user id remain strings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidStats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidStats(ByVal UnitName As String, ByVal StatsDate As String, ByVal Basic As Integer, ByVal Headcount As Integer, ByVal Hourly As Integer, ByVal IDUser As String) As String
        ' The three Integers are boxed into slots 2, 3 and 4 between the string values.
        Dim results() As Object = Me.Invoke("AndroidStats", New Object() {UnitName, StatsDate, Basic, Headcount, Hourly, IDUser})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Defaults the user state to Nothing.
    ''' </summary>
    Public Overloads Sub AndroidStatsAsync(ByVal UnitName As String, ByVal StatsDate As String, ByVal Basic As Integer, ByVal Headcount As Integer, ByVal Hourly As Integer, ByVal IDUser As String)
        Me.AndroidStatsAsync(UnitName, StatsDate, Basic, Headcount, Hourly, IDUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Mirrors the blocking stats call's parameter list exactly, including the Integer types.
    ''' </summary>
    Public Overloads Sub AndroidStatsAsync(ByVal UnitName As String, ByVal StatsDate As String, ByVal Basic As Integer, ByVal Headcount As Integer, ByVal Hourly As Integer, ByVal IDUser As String, ByVal userState As Object)
        If (Me.AndroidStatsOperationCompleted Is Nothing) Then
            Me.AndroidStatsOperationCompleted = AddressOf Me.OnAndroidStatsOperationCompleted
        End If
        ' Starts the stats request without waiting; its reply is surfaced by
        ' AndroidStatsCompleted.
        Me.InvokeAsync("AndroidStats", New Object() {UnitName, StatsDate, Basic, Headcount, Hourly, IDUser}, Me.AndroidStatsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Produces AndroidStatsCompletedEventArgs only when at least one handler is attached.
    ''' </summary>
    Private Sub OnAndroidStatsOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidStatsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidStatsCompleted(Me, New AndroidStatsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With twenty-four parameters this is the widest operation. Only Closed is an Integer; every
    ''' other value, including DiaryDate and ClosedDate, travels as a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidSiteDiary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidSiteDiary(ByVal UnitName As String, ByVal DiaryDate As String, ByVal ThisClass As String, ByVal Finding As String, ByVal Corrective As String, ByVal Prevent As String, ByVal ClosedDate As String, ByVal Closed As Integer, ByVal Area As String, ByVal Reason As String, ByVal ReportedBy As String, ByVal ReportedTo As String, ByVal Allocated As String, ByVal ATP As String, ByVal Stopped As String, ByVal Started As String, ByVal Failed As String, ByVal Comments As String, ByVal NCR As String, ByVal Cause As String, ByVal Status As String, ByVal IDUser As String, ByVal Correction As String, ByVal Plant As String) As String
        ' Positional mapping matters most here. Counting from zero, Closed sits at index 7 and
        ' Plant at index 23, so inserting or moving a parameter requires the same change in this
        ' array and in the async array.
        Dim results() As Object = Me.Invoke("AndroidSiteDiary", New Object() {UnitName, DiaryDate, ThisClass, Finding, Corrective, Prevent, ClosedDate, Closed, Area, Reason, ReportedBy, ReportedTo, Allocated, ATP, Stopped, Started, Failed, Comments, NCR, Cause, Status, IDUser, Correction, Plant})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Repeats all twenty-four values and appends a Nothing user state.
    ''' </summary>
    Public Overloads Sub AndroidSiteDiaryAsync(ByVal UnitName As String, ByVal DiaryDate As String, ByVal ThisClass As String, ByVal Finding As String, ByVal Corrective As String, ByVal Prevent As String, ByVal ClosedDate As String, ByVal Closed As Integer, ByVal Area As String, ByVal Reason As String, ByVal ReportedBy As String, ByVal ReportedTo As String, ByVal Allocated As String, ByVal ATP As String, ByVal Stopped As String, ByVal Started As String, ByVal Failed As String, ByVal Comments As String, ByVal NCR As String, ByVal Cause As String, ByVal Status As String, ByVal IDUser As String, ByVal Correction As String, ByVal Plant As String)
        Me.AndroidSiteDiaryAsync(UnitName, DiaryDate, ThisClass, Finding, Corrective, Prevent, ClosedDate, Closed, Area, Reason, ReportedBy, ReportedTo, Allocated, ATP, Stopped, Started, Failed, Comments, NCR, Cause, Status, IDUser, Correction, Plant, Nothing)
    End Sub
    
    ''' <summary>
    ''' Full async form; its argument list must stay aligned with the blocking function's list.
    ''' </summary>
    Public Overloads Sub AndroidSiteDiaryAsync(ByVal UnitName As String, ByVal DiaryDate As String, ByVal ThisClass As String, ByVal Finding As String, ByVal Corrective As String, ByVal Prevent As String, ByVal ClosedDate As String, ByVal Closed As Integer, ByVal Area As String, ByVal Reason As String, ByVal ReportedBy As String, ByVal ReportedTo As String, ByVal Allocated As String, ByVal ATP As String, ByVal Stopped As String, ByVal Started As String, ByVal Failed As String, ByVal Comments As String, ByVal NCR As String, ByVal Cause As String, ByVal Status As String, ByVal IDUser As String, ByVal Correction As String, ByVal Plant As String, ByVal userState As Object)
        If (Me.AndroidSiteDiaryOperationCompleted Is Nothing) Then
            Me.AndroidSiteDiaryOperationCompleted = AddressOf Me.OnAndroidSiteDiaryOperationCompleted
        End If
        ' Same twenty-four-item order as the blocking call, sent without waiting.
        Me.InvokeAsync("AndroidSiteDiary", New Object() {UnitName, DiaryDate, ThisClass, Finding, Corrective, Prevent, ClosedDate, Closed, Area, Reason, ReportedBy, ReportedTo, Allocated, ATP, Stopped, Started, Failed, Comments, NCR, Cause, Status, IDUser, Correction, Plant}, Me.AndroidSiteDiaryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The site-diary outcome reaches callers only through AndroidSiteDiaryCompleted.
    ''' </summary>
    Private Sub OnAndroidSiteDiaryOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidSiteDiaryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidSiteDiaryCompleted(Me, New AndroidSiteDiaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ReturnedBoolean and NA are Integers, not Booleans, so whatever integer the caller passes is
    ''' sent as is. The client does not limit them to 0 and 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidAnswers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidAnswers(ByVal IDUser As String, ByVal IDAnswer As String, ByVal ReturnedBoolean As Integer, ByVal ReturnedComment As String, ByVal NA As Integer) As String
        ' IDUser comes first here, but IDAnswer comes first in AndroidAnswersPhotos, so the two
        ' calls are not interchangeable in argument order.
        Dim results() As Object = Me.Invoke("AndroidAnswers", New Object() {IDUser, IDAnswer, ReturnedBoolean, ReturnedComment, NA})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Supplies Nothing as the user state to the full answers overload.
    ''' </summary>
    Public Overloads Sub AndroidAnswersAsync(ByVal IDUser As String, ByVal IDAnswer As String, ByVal ReturnedBoolean As Integer, ByVal ReturnedComment As String, ByVal NA As Integer)
        Me.AndroidAnswersAsync(IDUser, IDAnswer, ReturnedBoolean, ReturnedComment, NA, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily wires the answers callback and then queues the request.
    ''' </summary>
    Public Overloads Sub AndroidAnswersAsync(ByVal IDUser As String, ByVal IDAnswer As String, ByVal ReturnedBoolean As Integer, ByVal ReturnedComment As String, ByVal NA As Integer, ByVal userState As Object)
        If (Me.AndroidAnswersOperationCompleted Is Nothing) Then
            Me.AndroidAnswersOperationCompleted = AddressOf Me.OnAndroidAnswersOperationCompleted
        End If
        ' The array keeps the signature order, with the two Integers at indexes 2 and 4.
        Me.InvokeAsync("AndroidAnswers", New Object() {IDUser, IDAnswer, ReturnedBoolean, ReturnedComment, NA}, Me.AndroidAnswersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the answers reply for AndroidAnswersCompleted when a handler exists.
    ''' </summary>
    Private Sub OnAndroidAnswersOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidAnswersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AndroidAnswersCompleted(Me, New AndroidAnswersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The base64Binary data type makes the serializer write the photo bytes as base64 text. Every
    ''' 3 bytes become 4 characters, so the bytes 1, 2, 3 are sent as AQID and a 300,000-byte photo
    ''' as 400,000 characters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AndroidAnswersPhotos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AndroidAnswersPhotos(ByVal IDAnswer As String, ByVal IDUser As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Photo() As Byte) As String
        ' Photo is not checked here; an empty or Nothing array is passed straight to the
        ' serializer, and the whole encoded image is held in the request while the call blocks.
        Dim results() As Object = Me.Invoke("AndroidAnswersPhotos", New Object() {IDAnswer, IDUser, Photo})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Defaults the user state to Nothing for the photo upload.
    ''' </summary>
    Public Overloads Sub AndroidAnswersPhotosAsync(ByVal IDAnswer As String, ByVal IDUser As String, ByVal Photo() As Byte)
        Me.AndroidAnswersPhotosAsync(IDAnswer, IDUser, Photo, Nothing)
    End Sub
    
    ''' <summary>
    ''' As with the observations overload, the base64 encoding comes from the attributed blocking
    ''' function, which InvokeAsync finds by operation name.
    ''' </summary>
    Public Overloads Sub AndroidAnswersPhotosAsync(ByVal IDAnswer As String, ByVal IDUser As String, ByVal Photo() As Byte, ByVal userState As Object)
        If (Me.AndroidAnswersPhotosOperationCompleted Is Nothing) Then
            Me.AndroidAnswersPhotosOperationCompleted = AddressOf Me.OnAndroidAnswersPhotosOperationCompleted
        End If
        ' Queues the upload and returns. Large photos make this request the slowest to complete,
        ' but the caller's thread is not held.
        Me.InvokeAsync("AndroidAnswersPhotos", New Object() {IDAnswer, IDUser, Photo}, Me.AndroidAnswersPhotosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Last completion routine: it raises AndroidAnswersPhotosCompleted with the upload's results,
    ''' error, cancel flag and user state.
    ''' </summary>
    Private Sub OnAndroidAnswersPhotosOperationCompleted(ByVal arg As Object)
        If (Not (Me.AndroidAnswersPhotosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The user state passed to the async call is returned here, so a handler can tell
            ' which photo upload has finished.
            RaiseEvent AndroidAnswersPhotosCompleted(Me, New AndroidAnswersPhotosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
