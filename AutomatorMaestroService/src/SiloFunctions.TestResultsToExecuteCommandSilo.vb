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
    ''' Wraps the operations of a SOAP web service as a client proxy built on
    ''' SoapHttpClientProtocol, with every argument sent and every result received as plain values.
    ''' Each operation follows one pattern: a blocking function calls Invoke and casts the first
    ''' result to String. Where present, a pair of async overloads starts InvokeAsync, the shorter
    ''' one passing Nothing as user state. A private completion callback then wraps the base class's
    ''' InvokeCompletedEventArgs in a typed args object and raises that operation's event. The only
    ''' shared state is one lazily created SendOrPostCallback field per operation. Handlers must be
    ''' attached before an async call completes, or its result is dropped.
    ''' </summary>
    Public Overloads Sub TestModeAsync(ByVal UnitName As String, ByVal State As Integer, ByVal userState As Object)
        ' The callback delegate is created on the first TestModeAsync call and stored, so later
        ' calls reuse the same instance instead of allocating a new delegate each time.
        If (Me.TestModeOperationCompleted Is Nothing) Then
            Me.TestModeOperationCompleted = AddressOf Me.OnTestModeOperationCompleted
        End If
        ' The object array is matched by position to the parameters of the proxy method that the
        ' base class finds under the name "TestMode", so the order UnitName then State must be
        ' kept; State travels as an integer element.
        Me.InvokeAsync("TestMode", New Object() {UnitName, State}, Me.TestModeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this with an InvokeCompletedEventArgs once the request finishes, posted
    ''' through the synchronization context captured when InvokeAsync started. On a UI thread, the
    ''' event therefore fires back on that thread.
    ''' </summary>
    Private Sub OnTestModeOperationCompleted(ByVal arg As Object)
        ' TestModeCompletedEvent is the hidden delegate field Visual Basic generates for the
        ' TestModeCompleted event. When no handler is attached, the typed args are never built and
        ' the outcome, including any error, is discarded.
        If (Not (Me.TestModeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed over unchanged; a handler must
            ' check Error and Cancelled before reading the result, and uses UserState to tell
            ' apart several calls in flight on this one instance.
            RaiseEvent TestModeCompleted(Me, New TestModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute sets the SOAPAction header and a wrapped, literal body, in which the request
    ''' element is named after the operation and holds one child element per parameter. Invoke looks
    ''' up this metadata by method name, so renaming the function without changing the string breaks
    ''' the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestResults", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function TestResults(ByVal Serial As String) As String
        ' Invoke blocks the calling thread until the response arrives; a SOAP fault from the
        ' server surfaces as a SoapException here rather than as a return value.
        Dim results() As Object = Me.Invoke("TestResults", New Object() {Serial})
        ' The first element of the results array is the operation's return value; under Option
        ' Strict Off the CType turns a missing value into Nothing instead of failing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The short overload passes Nothing as user state, so completions of overlapping calls started
    ''' this way cannot be told apart by UserState.
    ''' </summary>
    Public Overloads Sub TestResultsAsync(ByVal Serial As String)
        Me.TestResultsAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Shares TestResultsOperationCompleted with every other TestResultsAsync call on this
    ''' instance; all of them complete through the same handler and raise the same event.
    ''' </summary>
    Public Overloads Sub TestResultsAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.TestResultsOperationCompleted Is Nothing) Then
            Me.TestResultsOperationCompleted = AddressOf Me.OnTestResultsOperationCompleted
        End If
        Me.InvokeAsync("TestResults", New Object() {Serial}, Me.TestResultsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Mirrors the other completion callbacks, but raises TestResultsCompleted only, so a handler
    ''' on another operation's event never sees this result.
    ''' </summary>
    Private Sub OnTestResultsOperationCompleted(ByVal arg As Object)
        If (Not (Me.TestResultsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TestResultsCompleted(Me, New TestResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Projects takes no parameters; the wrapped request element is sent empty and the service's
    ''' answer comes back as one string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Projects() As String
        ' New Object(-1) {} is a zero-length array, since -1 is its upper bound; it matches the
        ' empty parameter list declared above.
        Dim results() As Object = Me.Invoke("Projects", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the parameterless call with no user state; results arrive only through
    ''' ProjectsCompleted.
    ''' </summary>
    Public Overloads Sub ProjectsAsync()
        Me.ProjectsAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' The same empty argument array is passed, so the async request is identical on the wire to
    ''' the blocking one.
    ''' </summary>
    Public Overloads Sub ProjectsAsync(ByVal userState As Object)
        If (Me.ProjectsOperationCompleted Is Nothing) Then
            Me.ProjectsOperationCompleted = AddressOf Me.OnProjectsOperationCompleted
        End If
        Me.InvokeAsync("Projects", New Object(-1) {}, Me.ProjectsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the outcome in ProjectsCompletedEventArgs; reading its result when Error is set
    ''' depends on that args class, so handlers check Error first.
    ''' </summary>
    Private Sub OnProjectsOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProjectsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ProjectsCompleted(Me, New ProjectsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three strings go out in the order IDUser, Registration, Reason; any of them may be Nothing,
    ''' and the serializer then leaves that element out of the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Wanted", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Wanted(ByVal IDUser As String, ByVal Registration As String, ByVal Reason As String) As String
        Dim results() As Object = Me.Invoke("Wanted", New Object() {IDUser, Registration, Reason})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as user state on to the four-argument overload.
    ''' </summary>
    Public Overloads Sub WantedAsync(ByVal IDUser As String, ByVal Registration As String, ByVal Reason As String)
        Me.WantedAsync(IDUser, Registration, Reason, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument array repeats the three values in declared order, because InvokeAsync maps them
    ''' by position to the parameters of the method named "Wanted".
    ''' </summary>
    Public Overloads Sub WantedAsync(ByVal IDUser As String, ByVal Registration As String, ByVal Reason As String, ByVal userState As Object)
        If (Me.WantedOperationCompleted Is Nothing) Then
            Me.WantedOperationCompleted = AddressOf Me.OnWantedOperationCompleted
        End If
        Me.InvokeAsync("Wanted", New Object() {IDUser, Registration, Reason}, Me.WantedOperationCompleted, userState)
    End Sub
    
    Private Sub OnWantedOperationCompleted(ByVal arg As Object)
        If (Not (Me.WantedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent WantedCompleted(Me, New WantedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' WantedEx sends seven string parameters; swapping two of them compiles without warning but
    ''' puts each value under the other's element name, so the order here must track the signature.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WantedEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WantedEx(ByVal IDUser As String, ByVal Registration As String, ByVal Reason As String, ByVal VehicleBrand As String, ByVal VehicleType As String, ByVal VehicleColour As String, ByVal VehicleModel As String) As String
        ' The array literal lists all seven values in signature order, from IDUser through
        ' VehicleModel.
        Dim results() As Object = Me.Invoke("WantedEx", New Object() {IDUser, Registration, Reason, VehicleBrand, VehicleType, VehicleColour, VehicleModel})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub WantedExAsync(ByVal IDUser As String, ByVal Registration As String, ByVal Reason As String, ByVal VehicleBrand As String, ByVal VehicleType As String, ByVal VehicleColour As String, ByVal VehicleModel As String)
        Me.WantedExAsync(IDUser, Registration, Reason, VehicleBrand, VehicleType, VehicleColour, VehicleModel, Nothing)
    End Sub
    
    ''' <summary>
    ''' The eight-parameter overload caches its callback like the others and forwards the seven
    ''' values in the same order as the blocking call.
    ''' </summary>
    Public Overloads Sub WantedExAsync(ByVal IDUser As String, ByVal Registration As String, ByVal Reason As String, ByVal VehicleBrand As String, ByVal VehicleType As String, ByVal VehicleColour As String, ByVal VehicleModel As String, ByVal userState As Object)
        If (Me.WantedExOperationCompleted Is Nothing) Then
            Me.WantedExOperationCompleted = AddressOf Me.OnWantedExOperationCompleted
        End If
        Me.InvokeAsync("WantedEx", New Object() {IDUser, Registration, Reason, VehicleBrand, VehicleType, VehicleColour, VehicleModel}, Me.WantedExOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises WantedExCompleted, never WantedCompleted, even though both operations share their
    ''' first three parameters.
    ''' </summary>
    Private Sub OnWantedExOperationCompleted(ByVal arg As Object)
        If (Not (Me.WantedExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent WantedExCompleted(Me, New WantedExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' RegisterAlarm sends Asset, AlarmType and Description as three strings and returns the
    ''' service's reply unchanged as a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterAlarm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RegisterAlarm(ByVal Asset As String, ByVal AlarmType As String, ByVal Description As String) As String
        Dim results() As Object = Me.Invoke("RegisterAlarm", New Object() {Asset, AlarmType, Description})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub RegisterAlarmAsync(ByVal Asset As String, ByVal AlarmType As String, ByVal Description As String)
        Me.RegisterAlarmAsync(Asset, AlarmType, Description, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts RegisterAlarm without blocking; until a handler is attached to
    ''' RegisterAlarmCompleted, the returned string is lost.
    ''' </summary>
    Public Overloads Sub RegisterAlarmAsync(ByVal Asset As String, ByVal AlarmType As String, ByVal Description As String, ByVal userState As Object)
        If (Me.RegisterAlarmOperationCompleted Is Nothing) Then
            Me.RegisterAlarmOperationCompleted = AddressOf Me.OnRegisterAlarmOperationCompleted
        End If
        Me.InvokeAsync("RegisterAlarm", New Object() {Asset, AlarmType, Description}, Me.RegisterAlarmOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for RegisterAlarm follows the shared pattern: skip when no handler exists,
    ''' otherwise wrap and raise.
    ''' </summary>
    Private Sub OnRegisterAlarmOperationCompleted(ByVal arg As Object)
        If (Not (Me.RegisterAlarmCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RegisterAlarmCompleted(Me, New RegisterAlarmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlElement attribute sends the parameter as an element named MySynapse, although the
    ''' Visual Basic parameter is called MySynapse1; renaming the parameter leaves the wire name
    ''' alone, but removing the attribute changes it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssetClasses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssetClasses(<System.Xml.Serialization.XmlElement("MySynapse")> ByVal MySynapse1 As String) As String
        Dim results() As Object = Me.Invoke("AssetClasses", New Object() {MySynapse1})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The async overloads carry no XmlElement attribute. InvokeAsync still serializes from the
    ''' metadata of the method named "AssetClasses", so the element is named MySynapse here as well.
    ''' </summary>
    Public Overloads Sub AssetClassesAsync(ByVal MySynapse1 As String)
        Me.AssetClassesAsync(MySynapse1, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches AssetClassesOperationCompleted on first use and passes the single value through as
    ''' the only argument.
    ''' </summary>
    Public Overloads Sub AssetClassesAsync(ByVal MySynapse1 As String, ByVal userState As Object)
        If (Me.AssetClassesOperationCompleted Is Nothing) Then
            Me.AssetClassesOperationCompleted = AddressOf Me.OnAssetClassesOperationCompleted
        End If
        Me.InvokeAsync("AssetClasses", New Object() {MySynapse1}, Me.AssetClassesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the AssetClasses outcome in its own args type and raises AssetClassesCompleted.
    ''' </summary>
    Private Sub OnAssetClassesOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssetClassesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssetClassesCompleted(Me, New AssetClassesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like AssetClasses, the first parameter goes out under the element name MySynapse; the
    ''' second, AssetClass, keeps its own name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Devices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Devices(<System.Xml.Serialization.XmlElement("MySynapse")> ByVal MySynapse1 As String, ByVal AssetClass As String) As String
        ' The two values are placed in signature order, MySynapse1 then AssetClass.
        Dim results() As Object = Me.Invoke("Devices", New Object() {MySynapse1, AssetClass})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DevicesAsync(ByVal MySynapse1 As String, ByVal AssetClass As String)
        Me.DevicesAsync(MySynapse1, AssetClass, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both values and the callback go to InvokeAsync, and the method returns before the request
    ''' completes.
    ''' </summary>
    Public Overloads Sub DevicesAsync(ByVal MySynapse1 As String, ByVal AssetClass As String, ByVal userState As Object)
        If (Me.DevicesOperationCompleted Is Nothing) Then
            Me.DevicesOperationCompleted = AddressOf Me.OnDevicesOperationCompleted
        End If
        Me.InvokeAsync("Devices", New Object() {MySynapse1, AssetClass}, Me.DevicesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises DevicesCompleted with the raw results array inside DevicesCompletedEventArgs.
    ''' </summary>
    Private Sub OnDevicesOperationCompleted(ByVal arg As Object)
        If (Not (Me.DevicesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DevicesCompleted(Me, New DevicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Conditions takes no parameters, so its request carries only the wrapping element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Conditions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Conditions() As String
        ' A zero-length argument array again matches the empty parameter list.
        Dim results() As Object = Me.Invoke("Conditions", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ConditionsAsync()
        Me.ConditionsAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' The user state given here comes back unchanged as UserState in the ConditionsCompleted args.
    ''' </summary>
    Public Overloads Sub ConditionsAsync(ByVal userState As Object)
        If (Me.ConditionsOperationCompleted Is Nothing) Then
            Me.ConditionsOperationCompleted = AddressOf Me.OnConditionsOperationCompleted
        End If
        Me.InvokeAsync("Conditions", New Object(-1) {}, Me.ConditionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnConditionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.ConditionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConditionsCompleted(Me, New ConditionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' License sends one string, Serial, and returns the reply string as received.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/License", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function License(ByVal Serial As String) As String
        Dim results() As Object = Me.Invoke("License", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub LicenseAsync(ByVal Serial As String)
        Me.LicenseAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses LicenseOperationCompleted across calls; overlapping License calls all report through
    ''' LicenseCompleted.
    ''' </summary>
    Public Overloads Sub LicenseAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.LicenseOperationCompleted Is Nothing) Then
            Me.LicenseOperationCompleted = AddressOf Me.OnLicenseOperationCompleted
        End If
        Me.InvokeAsync("License", New Object() {Serial}, Me.LicenseOperationCompleted, userState)
    End Sub
    
    Private Sub OnLicenseOperationCompleted(ByVal arg As Object)
        If (Not (Me.LicenseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LicenseCompleted(Me, New LicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' IDClient is a Double, so it is serialized as a floating-point element; an integer identifier
    ''' such as 42 goes out as 42, while a fractional value would be sent as is.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckLicense", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckLicense(ByVal IDClient As Double, ByVal sModule As String) As String
        ' The Double is boxed into the object array ahead of sModule, in signature order.
        Dim results() As Object = Me.Invoke("CheckLicense", New Object() {IDClient, sModule})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CheckLicenseAsync(ByVal IDClient As Double, ByVal sModule As String)
        Me.CheckLicenseAsync(IDClient, sModule, Nothing)
    End Sub
    
    ''' <summary>
    ''' The async form takes the same Double and String and forwards them unchanged in the same
    ''' order.
    ''' </summary>
    Public Overloads Sub CheckLicenseAsync(ByVal IDClient As Double, ByVal sModule As String, ByVal userState As Object)
        If (Me.CheckLicenseOperationCompleted Is Nothing) Then
            Me.CheckLicenseOperationCompleted = AddressOf Me.OnCheckLicenseOperationCompleted
        End If
        Me.InvokeAsync("CheckLicense", New Object() {IDClient, sModule}, Me.CheckLicenseOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CheckLicenseCompleted; on a failed request Error carries the exception instead of the
    ''' call throwing.
    ''' </summary>
    Private Sub OnCheckLicenseOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckLicenseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckLicenseCompleted(Me, New CheckLicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SiloReport sends Path, FileName, Params and ParamValues as four separate strings. The client
    ''' neither splits nor encodes Params or ParamValues beyond normal XML escaping.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiloReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiloReport(ByVal Path As String, ByVal FileName As String, ByVal Params As String, ByVal ParamValues As String) As String
        ' The four values are listed in signature order, so Params and ParamValues must stay in
        ' that order to keep their element names.
        Dim results() As Object = Me.Invoke("SiloReport", New Object() {Path, FileName, Params, ParamValues})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SiloReportAsync(ByVal Path As String, ByVal FileName As String, ByVal Params As String, ByVal ParamValues As String)
        Me.SiloReportAsync(Path, FileName, Params, ParamValues, Nothing)
    End Sub
    
    ''' <summary>
    ''' Forwards the four strings with the cached SiloReport callback and the caller's user state.
    ''' </summary>
    Public Overloads Sub SiloReportAsync(ByVal Path As String, ByVal FileName As String, ByVal Params As String, ByVal ParamValues As String, ByVal userState As Object)
        If (Me.SiloReportOperationCompleted Is Nothing) Then
            Me.SiloReportOperationCompleted = AddressOf Me.OnSiloReportOperationCompleted
        End If
        Me.InvokeAsync("SiloReport", New Object() {Path, FileName, Params, ParamValues}, Me.SiloReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for SiloReport wraps the results in SiloReportCompletedEventArgs and raises
    ''' SiloReportCompleted.
    ''' </summary>
    Private Sub OnSiloReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.SiloReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SiloReportCompleted(Me, New SiloReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Login takes a single Serial string and returns the reply string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Login", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Login(ByVal Serial As String) As String
        Dim results() As Object = Me.Invoke("Login", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub LoginAsync(ByVal Serial As String)
        Me.LoginAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Login keeps its own callback field and event, apart from LoginEx, so a LoginAsync completion
    ''' never raises LoginExCompleted.
    ''' </summary>
    Public Overloads Sub LoginAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.LoginOperationCompleted Is Nothing) Then
            Me.LoginOperationCompleted = AddressOf Me.OnLoginOperationCompleted
        End If
        Me.InvokeAsync("Login", New Object() {Serial}, Me.LoginOperationCompleted, userState)
    End Sub
    
    Private Sub OnLoginOperationCompleted(ByVal arg As Object)
        If (Not (Me.LoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LoginCompleted(Me, New LoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' LoginEx has the same signature as Login but a distinct operation name and SOAPAction, so the
    ''' service receives it as a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoginEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LoginEx(ByVal Serial As String) As String
        Dim results() As Object = Me.Invoke("LoginEx", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub LoginExAsync(ByVal Serial As String)
        Me.LoginExAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Passes Serial with the LoginEx callback, which is cached apart from the Login one.
    ''' </summary>
    Public Overloads Sub LoginExAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.LoginExOperationCompleted Is Nothing) Then
            Me.LoginExOperationCompleted = AddressOf Me.OnLoginExOperationCompleted
        End If
        Me.InvokeAsync("LoginEx", New Object() {Serial}, Me.LoginExOperationCompleted, userState)
    End Sub
    
    Private Sub OnLoginExOperationCompleted(ByVal arg As Object)
        If (Not (Me.LoginExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LoginExCompleted(Me, New LoginExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ViewReport mixes types: FilePath, ReportParameters and Format as strings, with IDUser as a
    ''' Double sent as a floating-point element in third position.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ViewReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ViewReport(ByVal FilePath As String, ByVal ReportParameters As String, ByVal IDUser As Double, ByVal Format As String) As String
        ' The boxed Double sits third in the array, between ReportParameters and Format, matching
        ' the declared parameter order.
        Dim results() As Object = Me.Invoke("ViewReport", New Object() {FilePath, ReportParameters, IDUser, Format})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ViewReportAsync(ByVal FilePath As String, ByVal ReportParameters As String, ByVal IDUser As Double, ByVal Format As String)
        Me.ViewReportAsync(FilePath, ReportParameters, IDUser, Format, Nothing)
    End Sub
    
    ''' <summary>
    ''' The five-argument overload forwards the four values in that same mixed order together with
    ''' the user state.
    ''' </summary>
    Public Overloads Sub ViewReportAsync(ByVal FilePath As String, ByVal ReportParameters As String, ByVal IDUser As Double, ByVal Format As String, ByVal userState As Object)
        If (Me.ViewReportOperationCompleted Is Nothing) Then
            Me.ViewReportOperationCompleted = AddressOf Me.OnViewReportOperationCompleted
        End If
        Me.InvokeAsync("ViewReport", New Object() {FilePath, ReportParameters, IDUser, Format}, Me.ViewReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ViewReportCompleted with the service's reply wrapped in ViewReportCompletedEventArgs.
    ''' </summary>
    Private Sub OnViewReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.ViewReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ViewReportCompleted(Me, New ViewReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' xTestDatabase takes no parameters and returns one string from the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/xTestDatabase", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function xTestDatabase() As String
        Dim results() As Object = Me.Invoke("xTestDatabase", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub xTestDatabaseAsync()
        Me.xTestDatabaseAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts xTestDatabase with an empty argument array and the cached callback.
    ''' </summary>
    Public Overloads Sub xTestDatabaseAsync(ByVal userState As Object)
        If (Me.xTestDatabaseOperationCompleted Is Nothing) Then
            Me.xTestDatabaseOperationCompleted = AddressOf Me.OnxTestDatabaseOperationCompleted
        End If
        Me.InvokeAsync("xTestDatabase", New Object(-1) {}, Me.xTestDatabaseOperationCompleted, userState)
    End Sub
    
    Private Sub OnxTestDatabaseOperationCompleted(ByVal arg As Object)
        If (Not (Me.xTestDatabaseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent xTestDatabaseCompleted(Me, New xTestDatabaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SQL string is sent unchanged as one element, and the client checks neither its content
    ''' nor its length.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FetchRecords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FetchRecords(ByVal SQL As String) As String
        Dim results() As Object = Me.Invoke("FetchRecords", New Object() {SQL})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub FetchRecordsAsync(ByVal SQL As String)
        Me.FetchRecordsAsync(SQL, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts FetchRecords without blocking; the reply string reaches handlers through
    ''' FetchRecordsCompleted.
    ''' </summary>
    Public Overloads Sub FetchRecordsAsync(ByVal SQL As String, ByVal userState As Object)
        If (Me.FetchRecordsOperationCompleted Is Nothing) Then
            Me.FetchRecordsOperationCompleted = AddressOf Me.OnFetchRecordsOperationCompleted
        End If
        Me.InvokeAsync("FetchRecords", New Object() {SQL}, Me.FetchRecordsOperationCompleted, userState)
    End Sub
    
    Private Sub OnFetchRecordsOperationCompleted(ByVal arg As Object)
        If (Not (Me.FetchRecordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FetchRecordsCompleted(Me, New FetchRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ExecuteCommand has the same single-string signature as FetchRecords but a separate operation
    ''' name, so the two reach different operations on the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExecuteCommand", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ExecuteCommand(ByVal SQL As String) As String
        Dim results() As Object = Me.Invoke("ExecuteCommand", New Object() {SQL})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ExecuteCommandAsync(ByVal SQL As String)
        Me.ExecuteCommandAsync(SQL, Nothing)
    End Sub
    
    ''' <summary>
    ''' Shares ExecuteCommandOperationCompleted across calls, and overlapping commands are told
    ''' apart only by user state.
    ''' </summary>
    Public Overloads Sub ExecuteCommandAsync(ByVal SQL As String, ByVal userState As Object)
        If (Me.ExecuteCommandOperationCompleted Is Nothing) Then
            Me.ExecuteCommandOperationCompleted = AddressOf Me.OnExecuteCommandOperationCompleted
        End If
        Me.InvokeAsync("ExecuteCommand", New Object() {SQL}, Me.ExecuteCommandOperationCompleted, userState)
    End Sub
    
    Private Sub OnExecuteCommandOperationCompleted(ByVal arg As Object)
        If (Not (Me.ExecuteCommandCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ExecuteCommandCompleted(Me, New ExecuteCommandCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ExecuteCommandSilo sends its SQL string under its own operation name and SOAPAction,
    ''' separate from ExecuteCommand.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExecuteCommandSilo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ExecuteCommandSilo(ByVal SQL As String) As String
        Dim results() As Object = Me.Invoke("ExecuteCommandSilo", New Object() {SQL})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ExecuteCommandSiloAsync(ByVal SQL As String)
        Me.ExecuteCommandSiloAsync(SQL, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the ExecuteCommandSilo callback on first use, just as the other operations do, so
    ''' repeated calls reuse it.
    ''' </summary>
    Public Overloads Sub ExecuteCommandSiloAsync(ByVal SQL As String, ByVal userState As Object)
        If (Me.ExecuteCommandSiloOperationCompleted Is Nothing) Then
            Me.ExecuteCommandSiloOperationCompleted = AddressOf Me.OnExecuteCommandSiloOperationCompleted
        End If
        ' Hands the SQL string and the cached callback to InvokeAsync, which returns at once and
        ' reports completion through that callback.
        Me.InvokeAsync("ExecuteCommandSilo", New Object() {SQL}, Me.ExecuteCommandSiloOperationCompleted, userState)
    End Sub
    
End Class
