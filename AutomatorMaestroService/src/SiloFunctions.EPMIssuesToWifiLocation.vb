' Client-side SOAP proxy calls for a set of remote operations, each exposed as a blocking
' function, a pair of ...Async overloads and, for most, a private completion handler. The blocking
' function packs its arguments into an object array in the operation's parameter order and calls
' Invoke, which sends a wrapped, literal document request and hands back the response parts, the
' first of which is cast to the string result. The short async overload forwards Nothing as
' userState to the full one, which creates a per-operation callback delegate on first use and then
' starts InvokeAsync. When a call finishes, the matching handler turns the base class's
' InvokeCompletedEventArgs into that operation's own event args and raises its Completed event,
' but only if a handler is attached.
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
    ''' Runs when an EPMIssuesClear asynchronous call finishes; the base class passes its completion
    ''' data as a plain Object, so the handler's only work is to convert and re-raise it.
    ''' </summary>
    Private Sub OnEPMIssuesClearOperationCompleted(ByVal arg As Object)
        ' EPMIssuesClearCompletedEvent is the backing delegate Visual Basic generates for the
        ' EPMIssuesClearCompleted event, so this test skips building event args when nobody has
        ' subscribed.
        If (Not (Me.EPMIssuesClearCompletedEvent) Is Nothing) Then
            ' The callback signature types arg as Object, so it is cast back here; anything other
            ' than InvokeCompletedEventArgs would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the response parts, Error any fault or transport exception, Cancelled
            ' whether the call was cancelled, and UserState the caller's token; all four are
            ' forwarded unchanged.
            RaiseEvent EPMIssuesClearCompleted(Me, New EPMIssuesClearCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EPMIssues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EPMIssues(ByVal Client As String, ByVal Site As String, ByVal Asset As String, ByVal Legacy As String, ByVal AssetBrand As String, ByVal AssetModel As String, ByVal AssetClass As String, ByVal Issue As String, ByVal Description As String, ByVal Link As String, ByVal IP As String, ByVal Username As String, ByVal Password As String) As String
        ' The string "EPMIssues" must match this method's name, because Invoke finds the SOAP
        ' attribute above by looking up the method of that name; the array order must match the
        ' remote operation's parameters, since values are bound by position, so all thirteen
        ' strings, Username and Password included, stay in this sequence.
        Dim results() As Object = Me.Invoke("EPMIssues", New Object() {Client, Site, Asset, Legacy, AssetBrand, AssetModel, AssetClass, Issue, Description, Link, IP, Username, Password})
        ' With no ByRef parameters the response carries only the return value, so it is always at
        ' index 0; an empty or nil response element yields Nothing rather than an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EPMIssuesAsync(ByVal Client As String, ByVal Site As String, ByVal Asset As String, ByVal Legacy As String, ByVal AssetBrand As String, ByVal AssetModel As String, ByVal AssetClass As String, ByVal Issue As String, ByVal Description As String, ByVal Link As String, ByVal IP As String, ByVal Username As String, ByVal Password As String)
        ' Passes Nothing as userState, so the completion args carry no token and overlapping
        ' EPMIssues calls cannot be told apart by state.
        Me.EPMIssuesAsync(Client, Site, Asset, Legacy, AssetBrand, AssetModel, AssetClass, Issue, Description, Link, IP, Username, Password, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EPMIssuesAsync(ByVal Client As String, ByVal Site As String, ByVal Asset As String, ByVal Legacy As String, ByVal AssetBrand As String, ByVal AssetModel As String, ByVal AssetClass As String, ByVal Issue As String, ByVal Description As String, ByVal Link As String, ByVal IP As String, ByVal Username As String, ByVal Password As String, ByVal userState As Object)
        ' The delegate is created on the first async call and reused for every later one, so
        ' repeated calls share a single callback instance.
        If (Me.EPMIssuesOperationCompleted Is Nothing) Then
            Me.EPMIssuesOperationCompleted = AddressOf Me.OnEPMIssuesOperationCompleted
        End If
        ' Returns at once; the request runs in the background and its outcome, together with
        ' userState, reaches OnEPMIssuesOperationCompleted through the cached delegate.
        Me.InvokeAsync("EPMIssues", New Object() {Client, Site, Asset, Legacy, AssetBrand, AssetModel, AssetClass, Issue, Description, Link, IP, Username, Password}, Me.EPMIssuesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for EPMIssuesAsync; it mirrors the other handlers but builds
    ''' EPMIssuesCompletedEventArgs.
    ''' </summary>
    Private Sub OnEPMIssuesOperationCompleted(ByVal arg As Object)
        ' No subscribers to EPMIssuesCompleted means the outcome, including any error, is dropped
        ' silently.
        If (Not (Me.EPMIssuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EPMIssuesCompleted(Me, New EPMIssuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EPMIssueDiary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EPMIssueDiary(ByVal IDIssue As Double, ByVal Entry As String) As String
        ' IDIssue is a Double, so it is boxed into the array and written as an XML double; a value
        ' of 42 goes out as "42", and any fractional part is sent as is.
        Dim results() As Object = Me.Invoke("EPMIssueDiary", New Object() {IDIssue, Entry})
        ' Same single-slot result as the other blocking calls: the string return value sits at
        ' index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EPMIssueDiaryAsync(ByVal IDIssue As Double, ByVal Entry As String)
        ' Forwards with userState Nothing to the three-argument overload.
        Me.EPMIssueDiaryAsync(IDIssue, Entry, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EPMIssueDiaryAsync(ByVal IDIssue As Double, ByVal Entry As String, ByVal userState As Object)
        ' First EPMIssueDiaryAsync call wires the field to OnEPMIssueDiaryOperationCompleted;
        ' later calls find it set and skip this step.
        If (Me.EPMIssueDiaryOperationCompleted Is Nothing) Then
            Me.EPMIssueDiaryOperationCompleted = AddressOf Me.OnEPMIssueDiaryOperationCompleted
        End If
        ' IDIssue and Entry are captured in the array now, in the same order the synchronous
        ' EPMIssueDiary uses.
        Me.InvokeAsync("EPMIssueDiary", New Object() {IDIssue, Entry}, Me.EPMIssueDiaryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts EPMIssueDiary's completion data into EPMIssueDiaryCompletedEventArgs and raises
    ''' EPMIssueDiaryCompleted when a handler exists.
    ''' </summary>
    Private Sub OnEPMIssueDiaryOperationCompleted(ByVal arg As Object)
        If (Not (Me.EPMIssueDiaryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EPMIssueDiaryCompleted(Me, New EPMIssueDiaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MaestroIssues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MaestroIssues(ByVal Site As String, ByVal Area As String, ByVal Asset As String, ByVal Legacy As String, ByVal Issue As String, ByVal IssueDate As Date) As String
        ' IssueDate is a Date, written as an XML dateTime; depending on its Kind the text carries
        ' a local offset, a trailing Z, or no zone at all, so callers should set the Kind the
        ' service expects.
        Dim results() As Object = Me.Invoke("MaestroIssues", New Object() {Site, Area, Asset, Legacy, Issue, IssueDate})
        ' The reply is read from index 0 and cast to String, as in every other blocking call here.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub MaestroIssuesAsync(ByVal Site As String, ByVal Area As String, ByVal Asset As String, ByVal Legacy As String, ByVal Issue As String, ByVal IssueDate As Date)
        ' Short form of MaestroIssuesAsync that supplies Nothing for userState.
        Me.MaestroIssuesAsync(Site, Area, Asset, Legacy, Issue, IssueDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MaestroIssuesAsync(ByVal Site As String, ByVal Area As String, ByVal Asset As String, ByVal Legacy As String, ByVal Issue As String, ByVal IssueDate As Date, ByVal userState As Object)
        ' Creates the MaestroIssues callback delegate only when none is cached yet.
        If (Me.MaestroIssuesOperationCompleted Is Nothing) Then
            Me.MaestroIssuesOperationCompleted = AddressOf Me.OnMaestroIssuesOperationCompleted
        End If
        ' Argument order here repeats the blocking MaestroIssues call exactly; changing one
        ' without the other would send values under the wrong parameters.
        Me.InvokeAsync("MaestroIssues", New Object() {Site, Area, Asset, Legacy, Issue, IssueDate}, Me.MaestroIssuesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Repackages the MaestroIssues outcome as MaestroIssuesCompletedEventArgs for subscribers of
    ''' MaestroIssuesCompleted.
    ''' </summary>
    Private Sub OnMaestroIssuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.MaestroIssuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MaestroIssuesCompleted(Me, New MaestroIssuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AlarmTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AlarmTypes() As String
        ' New Object(-1) {} is a zero-length array, since -1 is its upper bound; it is how a
        ' parameterless operation is invoked.
        Dim results() As Object = Me.Invoke("AlarmTypes", New Object(-1) {})
        ' Even without inputs the operation returns a string at index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AlarmTypesAsync()
        ' Calls the userState overload with Nothing.
        Me.AlarmTypesAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AlarmTypesAsync(ByVal userState As Object)
        ' Lazily caches the AlarmTypes completion delegate on the first asynchronous request.
        If (Me.AlarmTypesOperationCompleted Is Nothing) Then
            Me.AlarmTypesOperationCompleted = AddressOf Me.OnAlarmTypesOperationCompleted
        End If
        ' The same zero-length argument array used by the blocking AlarmTypes call.
        Me.InvokeAsync("AlarmTypes", New Object(-1) {}, Me.AlarmTypesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises AlarmTypesCompleted with the forwarded results, error, cancellation flag and
    ''' userState, if anyone listens.
    ''' </summary>
    Private Sub OnAlarmTypesOperationCompleted(ByVal arg As Object)
        If (Not (Me.AlarmTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AlarmTypesCompleted(Me, New AlarmTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Ack", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Ack(ByVal IDAlarm As String) As String
        ' IDAlarm is sent as a string, so the identifier must already be in the text form the
        ' service accepts.
        Dim results() As Object = Me.Invoke("Ack", New Object() {IDAlarm})
        ' Returns the service's string reply from index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AckAsync(ByVal IDAlarm As String)
        ' Forwards to the two-argument AckAsync with no userState.
        Me.AckAsync(IDAlarm, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AckAsync(ByVal IDAlarm As String, ByVal userState As Object)
        ' Caches OnAckOperationCompleted as the Ack callback the first time any AckAsync call
        ' runs.
        If (Me.AckOperationCompleted Is Nothing) Then
            Me.AckOperationCompleted = AddressOf Me.OnAckOperationCompleted
        End If
        ' Starts the Ack request in the background; the outcome arrives through AckCompleted.
        Me.InvokeAsync("Ack", New Object() {IDAlarm}, Me.AckOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for Ack; the cast and the subscriber check follow the same pattern as the
    ''' other handlers.
    ''' </summary>
    Private Sub OnAckOperationCompleted(ByVal arg As Object)
        If (Not (Me.AckCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AckCompleted(Me, New AckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AckIssue", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AckIssue(ByVal IDIssue As String) As String
        ' IDIssue is a String here, while EPMIssueDiary takes a parameter of the same name as
        ' Double, so callers convert between the two forms themselves.
        Dim results() As Object = Me.Invoke("AckIssue", New Object() {IDIssue})
        ' The acknowledgment reply comes back as the string at index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AckIssueAsync(ByVal IDIssue As String)
        ' Supplies Nothing as userState for AckIssueAsync.
        Me.AckIssueAsync(IDIssue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AckIssueAsync(ByVal IDIssue As String, ByVal userState As Object)
        ' The AckIssue delegate is set once and kept in its field for reuse.
        If (Me.AckIssueOperationCompleted Is Nothing) Then
            Me.AckIssueOperationCompleted = AddressOf Me.OnAckIssueOperationCompleted
        End If
        ' Sends the single IDIssue string asynchronously under the AckIssue operation name.
        Me.InvokeAsync("AckIssue", New Object() {IDIssue}, Me.AckIssueOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Re-raises the AckIssue outcome as AckIssueCompletedEventArgs when AckIssueCompleted has
    ''' handlers.
    ''' </summary>
    Private Sub OnAckIssueOperationCompleted(ByVal arg As Object)
        If (Not (Me.AckIssueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AckIssueCompleted(Me, New AckIssueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Assess", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Assess(ByVal IDSynapse As String, ByVal Device As String, ByVal Condition As String, ByVal Comment As String) As String
        ' Four strings go out in the order IDSynapse, Device, Condition, Comment; because all are
        ' strings, swapping two would still compile, so the order has to be kept by hand.
        Dim results() As Object = Me.Invoke("Assess", New Object() {IDSynapse, Device, Condition, Comment})
        ' String reply taken from the first response slot.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AssessAsync(ByVal IDSynapse As String, ByVal Device As String, ByVal Condition As String, ByVal Comment As String)
        ' Delegates to the five-argument AssessAsync with Nothing as userState.
        Me.AssessAsync(IDSynapse, Device, Condition, Comment, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssessAsync(ByVal IDSynapse As String, ByVal Device As String, ByVal Condition As String, ByVal Comment As String, ByVal userState As Object)
        ' Creates the Assess callback only if an earlier call has not already done so.
        If (Me.AssessOperationCompleted Is Nothing) Then
            Me.AssessOperationCompleted = AddressOf Me.OnAssessOperationCompleted
        End If
        ' Same four values, same order, as the blocking Assess call.
        Me.InvokeAsync("Assess", New Object() {IDSynapse, Device, Condition, Comment}, Me.AssessOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the Assess completion in AssessCompletedEventArgs for subscribers.
    ''' </summary>
    Private Sub OnAssessOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssessCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssessCompleted(Me, New AssessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssessEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssessEx(ByVal IDSynapse As String, ByVal Device As String, ByVal Condition As String, ByVal Comment As String, ByVal Serial As String) As String
        ' Same leading four arguments as Assess in the same order, with Serial appended fifth;
        ' position is what maps each value to its remote parameter.
        Dim results() As Object = Me.Invoke("AssessEx", New Object() {IDSynapse, Device, Condition, Comment, Serial})
        ' Cast of the single string reply at index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AssessExAsync(ByVal IDSynapse As String, ByVal Device As String, ByVal Condition As String, ByVal Comment As String, ByVal Serial As String)
        ' Forwards to the userState overload of AssessExAsync with Nothing.
        Me.AssessExAsync(IDSynapse, Device, Condition, Comment, Serial, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssessExAsync(ByVal IDSynapse As String, ByVal Device As String, ByVal Condition As String, ByVal Comment As String, ByVal Serial As String, ByVal userState As Object)
        ' Caches the AssessEx completion delegate on first use.
        If (Me.AssessExOperationCompleted Is Nothing) Then
            Me.AssessExOperationCompleted = AddressOf Me.OnAssessExOperationCompleted
        End If
        ' Five-element array matching the blocking AssessEx call element for element.
        Me.InvokeAsync("AssessEx", New Object() {IDSynapse, Device, Condition, Comment, Serial}, Me.AssessExOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises AssessExCompleted with AssessExCompletedEventArgs built from the base-class
    ''' completion data.
    ''' </summary>
    Private Sub OnAssessExOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssessExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssessExCompleted(Me, New AssessExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MySynapse", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MySynapse(ByVal Serial As String, ByVal UnitName As String) As String
        ' Serial comes before UnitName; both are strings, so a swapped call compiles but sends
        ' each value under the other's name.
        Dim results() As Object = Me.Invoke("MySynapse", New Object() {Serial, UnitName})
        ' The reply string sits in the first response slot.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub MySynapseAsync(ByVal Serial As String, ByVal UnitName As String)
        ' Passes Nothing for userState to the three-argument MySynapseAsync.
        Me.MySynapseAsync(Serial, UnitName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MySynapseAsync(ByVal Serial As String, ByVal UnitName As String, ByVal userState As Object)
        ' MySynapse's callback delegate is created once and then reused.
        If (Me.MySynapseOperationCompleted Is Nothing) Then
            Me.MySynapseOperationCompleted = AddressOf Me.OnMySynapseOperationCompleted
        End If
        ' Starts MySynapse asynchronously with the same two-element argument array as the blocking
        ' form.
        Me.InvokeAsync("MySynapse", New Object() {Serial, UnitName}, Me.MySynapseOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the MySynapse outcome to MySynapseCompleted handlers.
    ''' </summary>
    Private Sub OnMySynapseOperationCompleted(ByVal arg As Object)
        If (Not (Me.MySynapseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MySynapseCompleted(Me, New MySynapseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AlertsInVicinity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AlertsInVicinity(ByVal Serial As String, ByVal Longitude As Double, ByVal Latitude As Double) As String
        ' Longitude precedes Latitude in both the signature and the array; since both are Double,
        ' swapping them would compile and silently send transposed coordinates.
        Dim results() As Object = Me.Invoke("AlertsInVicinity", New Object() {Serial, Longitude, Latitude})
        ' Returns the string reply from index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AlertsInVicinityAsync(ByVal Serial As String, ByVal Longitude As Double, ByVal Latitude As Double)
        ' Short overload of AlertsInVicinityAsync with userState Nothing.
        Me.AlertsInVicinityAsync(Serial, Longitude, Latitude, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AlertsInVicinityAsync(ByVal Serial As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal userState As Object)
        ' Sets up the AlertsInVicinity callback on the first asynchronous call only.
        If (Me.AlertsInVicinityOperationCompleted Is Nothing) Then
            Me.AlertsInVicinityOperationCompleted = AddressOf Me.OnAlertsInVicinityOperationCompleted
        End If
        ' Keeps Serial, Longitude, Latitude in the same order as the blocking call.
        Me.InvokeAsync("AlertsInVicinity", New Object() {Serial, Longitude, Latitude}, Me.AlertsInVicinityOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the AlertsInVicinity completion into AlertsInVicinityCompletedEventArgs and raises
    ''' it if subscribed.
    ''' </summary>
    Private Sub OnAlertsInVicinityOperationCompleted(ByVal arg As Object)
        If (Not (Me.AlertsInVicinityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AlertsInVicinityCompleted(Me, New AlertsInVicinityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckPlate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckPlate(<System.Xml.Serialization.XmlElementAttribute("MySynapse")> ByVal MySynapse1 As String, ByVal Serial As String, ByVal Plate As String, ByVal Longitude As Double, ByVal Latitude As Double) As String
        ' The XmlElement attribute on the MySynapse1 parameter makes its value go out as the
        ' element MySynapse, so the Visual Basic name differs from the name used in the request.
        Dim results() As Object = Me.Invoke("CheckPlate", New Object() {MySynapse1, Serial, Plate, Longitude, Latitude})
        ' The plate-check reply is the string at index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CheckPlateAsync1(ByVal MySynapse1 As String, ByVal Serial As String, ByVal Plate As String, ByVal Longitude As Double, ByVal Latitude As Double)
        ' CheckPlateAsync1 starts the CheckPlate operation despite its suffix; this overload
        ' supplies Nothing as userState.
        Me.CheckPlateAsync1(MySynapse1, Serial, Plate, Longitude, Latitude, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CheckPlateAsync1(ByVal MySynapse1 As String, ByVal Serial As String, ByVal Plate As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal userState As Object)
        ' The cached field is named after CheckPlate, not CheckPlateAsync1, and is filled on first
        ' use.
        If (Me.CheckPlateOperationCompleted Is Nothing) Then
            Me.CheckPlateOperationCompleted = AddressOf Me.OnCheckPlateOperationCompleted
        End If
        ' The operation name is "CheckPlate", the blocking method's name, because the SOAP
        ' attribute and the MySynapse element mapping are read from that method.
        Me.InvokeAsync("CheckPlate", New Object() {MySynapse1, Serial, Plate, Longitude, Latitude}, Me.CheckPlateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CheckPlateCompleted with the repackaged completion data when handlers exist.
    ''' </summary>
    Private Sub OnCheckPlateOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckPlateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckPlateCompleted(Me, New CheckPlateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SignalBuffer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SignalBuffer() As String
        ' Parameterless operation, invoked with an empty argument array.
        Dim results() As Object = Me.Invoke("SignalBuffer", New Object(-1) {})
        ' The reply is the string in the only response slot.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SignalBufferAsync()
        ' Forwards to SignalBufferAsync with Nothing as userState.
        Me.SignalBufferAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SignalBufferAsync(ByVal userState As Object)
        ' Creates and stores the SignalBuffer callback if it is not yet cached.
        If (Me.SignalBufferOperationCompleted Is Nothing) Then
            Me.SignalBufferOperationCompleted = AddressOf Me.OnSignalBufferOperationCompleted
        End If
        ' Background SignalBuffer request with no arguments; userState comes back in the
        ' completion args.
        Me.InvokeAsync("SignalBuffer", New Object(-1) {}, Me.SignalBufferOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SignalBufferCompleted with SignalBufferCompletedEventArgs if anyone subscribes.
    ''' </summary>
    Private Sub OnSignalBufferOperationCompleted(ByVal arg As Object)
        If (Not (Me.SignalBufferCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SignalBufferCompleted(Me, New SignalBufferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IncidentTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IncidentTypes() As String
        ' Another parameterless operation, so a zero-length array is passed.
        Dim results() As Object = Me.Invoke("IncidentTypes", New Object(-1) {})
        ' String result taken from index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub IncidentTypesAsync()
        ' Calls the userState overload of IncidentTypesAsync with Nothing.
        Me.IncidentTypesAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub IncidentTypesAsync(ByVal userState As Object)
        ' Caches the IncidentTypes completion delegate on the first request.
        If (Me.IncidentTypesOperationCompleted Is Nothing) Then
            Me.IncidentTypesOperationCompleted = AddressOf Me.OnIncidentTypesOperationCompleted
        End If
        ' Starts the parameterless IncidentTypes call in the background.
        Me.InvokeAsync("IncidentTypes", New Object(-1) {}, Me.IncidentTypesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Re-raises the IncidentTypes outcome as IncidentTypesCompletedEventArgs.
    ''' </summary>
    Private Sub OnIncidentTypesOperationCompleted(ByVal arg As Object)
        If (Not (Me.IncidentTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IncidentTypesCompleted(Me, New IncidentTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MeasurementValues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MeasurementValues(ByVal Serial As String, ByVal IDAsset As String, ByVal Measurement As String) As String
        ' Serial, IDAsset and Measurement are all strings and bound by position, so this order
        ' must stay aligned with the service's parameter order.
        Dim results() As Object = Me.Invoke("MeasurementValues", New Object() {Serial, IDAsset, Measurement})
        ' The measurement reply is returned as the string at index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub MeasurementValuesAsync(ByVal Serial As String, ByVal IDAsset As String, ByVal Measurement As String)
        ' Forwards to the four-argument MeasurementValuesAsync with no userState.
        Me.MeasurementValuesAsync(Serial, IDAsset, Measurement, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MeasurementValuesAsync(ByVal Serial As String, ByVal IDAsset As String, ByVal Measurement As String, ByVal userState As Object)
        ' Sets up the MeasurementValues callback only once.
        If (Me.MeasurementValuesOperationCompleted Is Nothing) Then
            Me.MeasurementValuesOperationCompleted = AddressOf Me.OnMeasurementValuesOperationCompleted
        End If
        ' Same three-element argument array as the blocking MeasurementValues.
        Me.InvokeAsync("MeasurementValues", New Object() {Serial, IDAsset, Measurement}, Me.MeasurementValuesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises MeasurementValuesCompleted for subscribers with the forwarded completion data.
    ''' </summary>
    Private Sub OnMeasurementValuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.MeasurementValuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MeasurementValuesCompleted(Me, New MeasurementValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WebRevrensSelection", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WebRevrensSelection(ByVal Serial As String, ByVal Password As String, ByVal SSD As String) As String
        ' WebRevrensSelection sends Serial, Password and SSD in this order; the operation name
        ' string must match the method name exactly, spelling included.
        Dim results() As Object = Me.Invoke("WebRevrensSelection", New Object() {Serial, Password, SSD})
        ' Reply string read from the first slot.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub WebRevrensSelectionAsync(ByVal Serial As String, ByVal Password As String, ByVal SSD As String)
        ' Short overload of WebRevrensSelectionAsync supplying Nothing for userState.
        Me.WebRevrensSelectionAsync(Serial, Password, SSD, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WebRevrensSelectionAsync(ByVal Serial As String, ByVal Password As String, ByVal SSD As String, ByVal userState As Object)
        ' Caches the WebRevrensSelection completion delegate on first use.
        If (Me.WebRevrensSelectionOperationCompleted Is Nothing) Then
            Me.WebRevrensSelectionOperationCompleted = AddressOf Me.OnWebRevrensSelectionOperationCompleted
        End If
        ' Starts WebRevrensSelection asynchronously with arguments in the same order as the
        ' blocking call.
        Me.InvokeAsync("WebRevrensSelection", New Object() {Serial, Password, SSD}, Me.WebRevrensSelectionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the WebRevrensSelection completion into its own event args and raises the event if
    ''' handlers exist.
    ''' </summary>
    Private Sub OnWebRevrensSelectionOperationCompleted(ByVal arg As Object)
        If (Not (Me.WebRevrensSelectionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent WebRevrensSelectionCompleted(Me, New WebRevrensSelectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Synapses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Synapses(ByVal Serial As String) As String
        ' Single-argument operation taking only Serial.
        Dim results() As Object = Me.Invoke("Synapses", New Object() {Serial})
        ' The reply string sits at index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SynapsesAsync(ByVal Serial As String)
        ' Forwards to SynapsesAsync with Nothing as userState.
        Me.SynapsesAsync(Serial, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SynapsesAsync(ByVal Serial As String, ByVal userState As Object)
        ' The Synapses callback delegate is created once and then kept.
        If (Me.SynapsesOperationCompleted Is Nothing) Then
            Me.SynapsesOperationCompleted = AddressOf Me.OnSynapsesOperationCompleted
        End If
        ' Background Synapses request; the result reaches SynapsesCompleted through the cached
        ' delegate.
        Me.InvokeAsync("Synapses", New Object() {Serial}, Me.SynapsesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SynapsesCompleted with SynapsesCompletedEventArgs when subscribed.
    ''' </summary>
    Private Sub OnSynapsesOperationCompleted(ByVal arg As Object)
        If (Not (Me.SynapsesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SynapsesCompleted(Me, New SynapsesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WifiLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WifiLocation(ByVal Serial As String, ByVal IP As String, ByVal Password As String) As String
        ' Serial, IP and Password are sent in this order; all are strings, so their order is
        ' checked only at runtime by the service.
        Dim results() As Object = Me.Invoke("WifiLocation", New Object() {Serial, IP, Password})
        ' The string reply is the first and only response part.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub WifiLocationAsync(ByVal Serial As String, ByVal IP As String, ByVal Password As String)
        ' Passes Nothing as userState to the four-argument WifiLocationAsync.
        Me.WifiLocationAsync(Serial, IP, Password, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WifiLocationAsync(ByVal Serial As String, ByVal IP As String, ByVal Password As String, ByVal userState As Object)
        ' Points the cached field at OnWifiLocationOperationCompleted the first time an
        ' asynchronous WifiLocation call is made.
        If (Me.WifiLocationOperationCompleted Is Nothing) Then
            Me.WifiLocationOperationCompleted = AddressOf Me.OnWifiLocationOperationCompleted
        End If
        ' Starts the request and returns; the outcome and userState go to
        ' OnWifiLocationOperationCompleted through the cached delegate.
        Me.InvokeAsync("WifiLocation", New Object() {Serial, IP, Password}, Me.WifiLocationOperationCompleted, userState)
    End Sub
    
End Class
