' Wraps a remote SOAP web service as a client-side class. Most remote operations get three parts:
' a blocking method that calls Invoke and casts element 0 of the returned object array; a pair of
' ...Async overloads that start the same call through InvokeAsync; and a private handler that
' turns the finished call into a typed Completed event. The name string passed to Invoke or
' InvokeAsync must match the synchronous method that carries the SoapDocumentMethod attribute,
' because the base protocol class reads that method's metadata to serialize the arguments by
' position. Each async operation creates its callback delegate once, caches it in a per-operation
' field and reuses it. Its completions are told apart only by the userState the caller passes in.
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
    Public Overloads Sub ManageAssetAsync(ByVal Site As String, ByVal Asset As String, ByVal Ref As String, ByVal Link As String, ByVal Legacy As String, ByVal Username As String, ByVal Password As String, ByVal Brand As String, ByVal Model As String, ByVal AssetClass As String, ByVal Area As String)
        ' Forwards with userState Nothing, so this completion cannot be told apart from other
        ' ManageAsset calls started the same way; use the longer overload with a distinct object
        ' when calls overlap.
        Me.ManageAssetAsync(Site, Asset, Ref, Link, Legacy, Username, Password, Brand, Model, AssetClass, Area, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ManageAssetAsync(ByVal Site As String, ByVal Asset As String, ByVal Ref As String, ByVal Link As String, ByVal Legacy As String, ByVal Username As String, ByVal Password As String, ByVal Brand As String, ByVal Model As String, ByVal AssetClass As String, ByVal Area As String, ByVal userState As Object)
        ' The completion delegate is created only on the first async call and kept in the field,
        ' so every later ManageAsset call on this instance reuses the same SendOrPostCallback.
        If (Me.ManageAssetOperationCompleted Is Nothing) Then
            Me.ManageAssetOperationCompleted = AddressOf Me.OnManageAssetOperationCompleted
        End If
        ' Starts the request and returns at once. The base class captures the current
        ' synchronization context, which is the UI thread in a forms app, and later calls
        ' OnManageAssetOperationCompleted on it with an InvokeCompletedEventArgs. The eleven
        ' values are serialized in array order against the parameters of the method found under
        ' the name ManageAsset, so reordering either side sends values under the wrong element
        ' names.
        Me.InvokeAsync("ManageAsset", New Object() {Site, Asset, Ref, Link, Legacy, Username, Password, Brand, Model, AssetClass, Area}, Me.ManageAssetOperationCompleted, userState)
    End Sub
    
    Private Sub OnManageAssetOperationCompleted(ByVal arg As Object)
        ' Builds event args only when at least one handler is attached to ManageAssetCompleted;
        ' with no subscriber, the result, any error and the cancellation flag are dropped without
        ' being observed.
        If (Not (Me.ManageAssetCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which is why this
            ' narrowing cast is expected to succeed for calls started above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the deserialized return values, with the operation's return at
            ' position 0. Error is set instead when the call failed in transport, as a SOAP fault
            ' or during deserialization, and UserState echoes what was passed to the async
            ' overload.
            RaiseEvent ManageAssetCompleted(Me, New ManageAssetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssetManage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssetManage(ByVal Asset As String, ByVal AssetNumber As String, ByVal Brand As String, ByVal Model As String, ByVal AssetClass As String, ByVal Site As String, ByVal Location As String, ByVal StructureType As String, ByVal Serial As String, ByVal Ref As String) As Double
        ' Blocks the calling thread until the response arrives; a SOAP fault is thrown from here
        ' as a SoapException and a transport failure as a WebException. Because the binding is
        ' wrapped and literal, each parameter name becomes a child element name inside the
        ' AssetManage request element, so renaming a parameter changes what is sent.
        Dim results() As Object = Me.Invoke("AssetManage", New Object() {Asset, AssetNumber, Brand, Model, AssetClass, Site, Location, StructureType, Serial, Ref})
        ' Element 0 is the single return value; CType converts it to Double, and a Nothing there
        ' would become 0 rather than throw.
        Return CType(results(0),Double)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AssetManageAsync(ByVal Asset As String, ByVal AssetNumber As String, ByVal Brand As String, ByVal Model As String, ByVal AssetClass As String, ByVal Site As String, ByVal Location As String, ByVal StructureType As String, ByVal Serial As String, ByVal Ref As String)
        ' Forwards with userState Nothing; a caller that must match an AssetManageCompleted event
        ' to its request has to use the overload that takes userState.
        Me.AssetManageAsync(Asset, AssetNumber, Brand, Model, AssetClass, Site, Location, StructureType, Serial, Ref, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssetManageAsync(ByVal Asset As String, ByVal AssetNumber As String, ByVal Brand As String, ByVal Model As String, ByVal AssetClass As String, ByVal Site As String, ByVal Location As String, ByVal StructureType As String, ByVal Serial As String, ByVal Ref As String, ByVal userState As Object)
        ' Same lazy caching as the other operations: the AssetManage delegate is built once and
        ' reused for every call on this client instance.
        If (Me.AssetManageOperationCompleted Is Nothing) Then
            Me.AssetManageOperationCompleted = AddressOf Me.OnAssetManageOperationCompleted
        End If
        ' The ten values must keep the order of the synchronous AssetManage signature, since
        ' InvokeAsync serializes by position using that method's metadata.
        Me.InvokeAsync("AssetManage", New Object() {Asset, AssetNumber, Brand, Model, AssetClass, Site, Location, StructureType, Serial, Ref}, Me.AssetManageOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssetManageOperationCompleted(ByVal arg As Object)
        ' Skips all work when nothing listens to AssetManageCompleted, so the Double result is
        ' then discarded.
        If (Not (Me.AssetManageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw Results array in AssetManageCompletedEventArgs, from which handlers
            ' read the typed result.
            RaiseEvent AssetManageCompleted(Me, New AssetManageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ManageMembership", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ManageMembership()
        ' New Object(-1) {} is an empty array (upper bound -1) matching the parameterless
        ' signature. Nothing from the reply is returned, so only a thrown exception signals
        ' failure.
        Me.Invoke("ManageMembership", New Object(-1) {})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ManageMembershipAsync()
        ' Starts ManageMembership with no user state, so overlapping calls cannot be distinguished
        ' on completion.
        Me.ManageMembershipAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ManageMembershipAsync(ByVal userState As Object)
        If (Me.ManageMembershipOperationCompleted Is Nothing) Then
            Me.ManageMembershipOperationCompleted = AddressOf Me.OnManageMembershipOperationCompleted
        End If
        ' Sends the same empty argument array asynchronously; the completion carries no result,
        ' only error, cancellation and user state.
        Me.InvokeAsync("ManageMembership", New Object(-1) {}, Me.ManageMembershipOperationCompleted, userState)
    End Sub
    
    Private Sub OnManageMembershipOperationCompleted(ByVal arg As Object)
        If (Not (Me.ManageMembershipCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Because ManageMembership returns nothing, a plain AsyncCompletedEventArgs is raised
            ' and invokeArgs.Results is not used.
            RaiseEvent ManageMembershipCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyMembership", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyMembership() As Double
        ' No arguments are sent; the service's Double answer comes back as element 0 of the
        ' results array.
        Dim results() As Object = Me.Invoke("VerifyMembership", New Object(-1) {})
        ' A Nothing value converts to 0 here, so a zero return alone does not show whether the
        ' service sent a number.
        Return CType(results(0),Double)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyMembershipAsync()
        Me.VerifyMembershipAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyMembershipAsync(ByVal userState As Object)
        If (Me.VerifyMembershipOperationCompleted Is Nothing) Then
            Me.VerifyMembershipOperationCompleted = AddressOf Me.OnVerifyMembershipOperationCompleted
        End If
        Me.InvokeAsync("VerifyMembership", New Object(-1) {}, Me.VerifyMembershipOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyMembershipOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyMembershipCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyMembershipCompleted(Me, New VerifyMembershipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssetIssue", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssetIssue(ByVal IDAsset As Double, ByVal IDUser As Double, ByVal Issue As String, ByVal Description As String, ByVal Project As String) As Double
        ' IDAsset and IDUser are Double, so whole numbers above 2^53 cannot be held exactly before
        ' they are sent; for example, 9007199254740993 would go out as 9007199254740992.
        Dim results() As Object = Me.Invoke("AssetIssue", New Object() {IDAsset, IDUser, Issue, Description, Project})
        ' Returns the service's Double reply from element 0, converted with CType.
        Return CType(results(0),Double)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AssetIssueAsync(ByVal IDAsset As Double, ByVal IDUser As Double, ByVal Issue As String, ByVal Description As String, ByVal Project As String)
        Me.AssetIssueAsync(IDAsset, IDUser, Issue, Description, Project, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssetIssueAsync(ByVal IDAsset As Double, ByVal IDUser As Double, ByVal Issue As String, ByVal Description As String, ByVal Project As String, ByVal userState As Object)
        If (Me.AssetIssueOperationCompleted Is Nothing) Then
            Me.AssetIssueOperationCompleted = AddressOf Me.OnAssetIssueOperationCompleted
        End If
        ' The Doubles are boxed into the object array; the order IDAsset, IDUser, Issue,
        ' Description, Project must mirror the synchronous AssetIssue parameters.
        Me.InvokeAsync("AssetIssue", New Object() {IDAsset, IDUser, Issue, Description, Project}, Me.AssetIssueOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssetIssueOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssetIssueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a handler pair this completion with the AssetIssue call that started
            ' it when several are in flight.
            RaiseEvent AssetIssueCompleted(Me, New AssetIssueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterEvent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RegisterEvent(ByVal Site As String, ByVal EventClass As String, ByVal ID As String, ByVal EventDate As Date, ByVal Legacy As String) As Boolean
        ' EventDate is a Date, so the XmlSerializer writes it as an xs:dateTime string. Its Kind
        ' decides the zone part: Utc adds Z, Local adds an offset and Unspecified adds none.
        Dim results() As Object = Me.Invoke("RegisterEvent", New Object() {Site, EventClass, ID, EventDate, Legacy})
        ' The service answers with a Boolean in element 0; CType turns a Nothing there into False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RegisterEventAsync(ByVal Site As String, ByVal EventClass As String, ByVal ID As String, ByVal EventDate As Date, ByVal Legacy As String)
        Me.RegisterEventAsync(Site, EventClass, ID, EventDate, Legacy, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RegisterEventAsync(ByVal Site As String, ByVal EventClass As String, ByVal ID As String, ByVal EventDate As Date, ByVal Legacy As String, ByVal userState As Object)
        If (Me.RegisterEventOperationCompleted Is Nothing) Then
            Me.RegisterEventOperationCompleted = AddressOf Me.OnRegisterEventOperationCompleted
        End If
        ' EventDate is boxed into the array with its Kind unchanged, so the same time-zone rule
        ' applies to the async call.
        Me.InvokeAsync("RegisterEvent", New Object() {Site, EventClass, ID, EventDate, Legacy}, Me.RegisterEventOperationCompleted, userState)
    End Sub
    
    Private Sub OnRegisterEventOperationCompleted(ByVal arg As Object)
        If (Not (Me.RegisterEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RegisterEventCompleted(Me, New RegisterEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mobileAnswer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mobileAnswer(ByVal IDAnswer As String, ByVal Assessed As String, ByVal ReturnedBoolean As String, ByVal ReturnedComment As String) As String
        ' All four values, ReturnedBoolean included, are sent as strings, so the service receives
        ' exactly the caller's text and no boolean conversion happens on this side.
        Dim results() As Object = Me.Invoke("mobileAnswer", New Object() {IDAnswer, Assessed, ReturnedBoolean, ReturnedComment})
        ' CType leaves a Nothing reply as Nothing, so callers may receive Nothing as well as an
        ' empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub mobileAnswerAsync(ByVal IDAnswer As String, ByVal Assessed As String, ByVal ReturnedBoolean As String, ByVal ReturnedComment As String)
        Me.mobileAnswerAsync(IDAnswer, Assessed, ReturnedBoolean, ReturnedComment, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub mobileAnswerAsync(ByVal IDAnswer As String, ByVal Assessed As String, ByVal ReturnedBoolean As String, ByVal ReturnedComment As String, ByVal userState As Object)
        If (Me.mobileAnswerOperationCompleted Is Nothing) Then
            Me.mobileAnswerOperationCompleted = AddressOf Me.OnmobileAnswerOperationCompleted
        End If
        ' The same four strings in the same order as the synchronous mobileAnswer call.
        Me.InvokeAsync("mobileAnswer", New Object() {IDAnswer, Assessed, ReturnedBoolean, ReturnedComment}, Me.mobileAnswerOperationCompleted, userState)
    End Sub
    
    Private Sub OnmobileAnswerOperationCompleted(ByVal arg As Object)
        If (Not (Me.mobileAnswerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent mobileAnswerCompleted(Me, New mobileAnswerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mobileAssessment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mobileAssessment(ByVal IDAssessment As String) As String
        ' Sends a single IDAssessment element and returns the service's string reply as received.
        Dim results() As Object = Me.Invoke("mobileAssessment", New Object() {IDAssessment})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub mobileAssessmentAsync(ByVal IDAssessment As String)
        Me.mobileAssessmentAsync(IDAssessment, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub mobileAssessmentAsync(ByVal IDAssessment As String, ByVal userState As Object)
        If (Me.mobileAssessmentOperationCompleted Is Nothing) Then
            Me.mobileAssessmentOperationCompleted = AddressOf Me.OnmobileAssessmentOperationCompleted
        End If
        ' Even a one-element array must match the synchronous signature in count and position.
        Me.InvokeAsync("mobileAssessment", New Object() {IDAssessment}, Me.mobileAssessmentOperationCompleted, userState)
    End Sub
    
    Private Sub OnmobileAssessmentOperationCompleted(ByVal arg As Object)
        If (Not (Me.mobileAssessmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent mobileAssessmentCompleted(Me, New mobileAssessmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mobileGetUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mobileGetUsers() As String
        ' Parameterless request; the whole answer arrives as one String in element 0 and is not
        ' parsed here.
        Dim results() As Object = Me.Invoke("mobileGetUsers", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub mobileGetUsersAsync()
        Me.mobileGetUsersAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub mobileGetUsersAsync(ByVal userState As Object)
        If (Me.mobileGetUsersOperationCompleted Is Nothing) Then
            Me.mobileGetUsersOperationCompleted = AddressOf Me.OnmobileGetUsersOperationCompleted
        End If
        ' Empty argument array as in the synchronous call; the string reply reaches handlers
        ' through mobileGetUsersCompletedEventArgs.
        Me.InvokeAsync("mobileGetUsers", New Object(-1) {}, Me.mobileGetUsersOperationCompleted, userState)
    End Sub
    
    Private Sub OnmobileGetUsersOperationCompleted(ByVal arg As Object)
        If (Not (Me.mobileGetUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent mobileGetUsersCompleted(Me, New mobileGetUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mobileGetAssessments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mobileGetAssessments(ByVal IDUser As String) As String
        ' IDUser travels as a String, so any text is accepted here and only the service can reject
        ' it.
        Dim results() As Object = Me.Invoke("mobileGetAssessments", New Object() {IDUser})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub mobileGetAssessmentsAsync(ByVal IDUser As String)
        Me.mobileGetAssessmentsAsync(IDUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub mobileGetAssessmentsAsync(ByVal IDUser As String, ByVal userState As Object)
        If (Me.mobileGetAssessmentsOperationCompleted Is Nothing) Then
            Me.mobileGetAssessmentsOperationCompleted = AddressOf Me.OnmobileGetAssessmentsOperationCompleted
        End If
        ' The completion arrives through OnmobileGetAssessmentsOperationCompleted on the
        ' synchronization context captured when InvokeAsync ran.
        Me.InvokeAsync("mobileGetAssessments", New Object() {IDUser}, Me.mobileGetAssessmentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnmobileGetAssessmentsOperationCompleted(ByVal arg As Object)
        If (Not (Me.mobileGetAssessmentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent mobileGetAssessmentsCompleted(Me, New mobileGetAssessmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Assessments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Assessments() As String
        ' No input; the String reply is returned unchanged.
        Dim results() As Object = Me.Invoke("Assessments", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AssessmentsAsync()
        Me.AssessmentsAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssessmentsAsync(ByVal userState As Object)
        If (Me.AssessmentsOperationCompleted Is Nothing) Then
            Me.AssessmentsOperationCompleted = AddressOf Me.OnAssessmentsOperationCompleted
        End If
        ' As with the other parameterless operations, an empty object array is passed.
        Me.InvokeAsync("Assessments", New Object(-1) {}, Me.AssessmentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssessmentsOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssessmentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssessmentsCompleted(Me, New AssessmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScheduleAssessment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ScheduleAssessment(ByVal IDUser As String, ByVal Assessment As String, ByVal UnitName As String) As String
        ' The three strings become three child elements, in this order, inside the wrapped
        ' ScheduleAssessment request.
        Dim results() As Object = Me.Invoke("ScheduleAssessment", New Object() {IDUser, Assessment, UnitName})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ScheduleAssessmentAsync(ByVal IDUser As String, ByVal Assessment As String, ByVal UnitName As String)
        Me.ScheduleAssessmentAsync(IDUser, Assessment, UnitName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ScheduleAssessmentAsync(ByVal IDUser As String, ByVal Assessment As String, ByVal UnitName As String, ByVal userState As Object)
        If (Me.ScheduleAssessmentOperationCompleted Is Nothing) Then
            Me.ScheduleAssessmentOperationCompleted = AddressOf Me.OnScheduleAssessmentOperationCompleted
        End If
        ' The order IDUser, Assessment, UnitName must match the synchronous method, or the values
        ' land in the wrong elements.
        Me.InvokeAsync("ScheduleAssessment", New Object() {IDUser, Assessment, UnitName}, Me.ScheduleAssessmentOperationCompleted, userState)
    End Sub
    
    Private Sub OnScheduleAssessmentOperationCompleted(ByVal arg As Object)
        If (Not (Me.ScheduleAssessmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ScheduleAssessmentCompleted(Me, New ScheduleAssessmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SpecificSites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SpecificSites(ByVal IDUser As String) As String
        ' One string is sent and the reply string is handed back untouched.
        Dim results() As Object = Me.Invoke("SpecificSites", New Object() {IDUser})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SpecificSitesAsync(ByVal IDUser As String)
        Me.SpecificSitesAsync(IDUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SpecificSitesAsync(ByVal IDUser As String, ByVal userState As Object)
        If (Me.SpecificSitesOperationCompleted Is Nothing) Then
            Me.SpecificSitesOperationCompleted = AddressOf Me.OnSpecificSitesOperationCompleted
        End If
        ' Starts SpecificSites without blocking; its result surfaces only through
        ' SpecificSitesCompleted.
        Me.InvokeAsync("SpecificSites", New Object() {IDUser}, Me.SpecificSitesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSpecificSitesOperationCompleted(ByVal arg As Object)
        If (Not (Me.SpecificSitesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SpecificSitesCompleted(Me, New SpecificSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mobileGetAnswers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mobileGetAnswers(ByVal IDUser As String) As String
        ' One IDUser string goes out and one string comes back.
        Dim results() As Object = Me.Invoke("mobileGetAnswers", New Object() {IDUser})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub mobileGetAnswersAsync(ByVal IDUser As String)
        Me.mobileGetAnswersAsync(IDUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub mobileGetAnswersAsync(ByVal IDUser As String, ByVal userState As Object)
        If (Me.mobileGetAnswersOperationCompleted Is Nothing) Then
            Me.mobileGetAnswersOperationCompleted = AddressOf Me.OnmobileGetAnswersOperationCompleted
        End If
        ' userState is passed through unchanged and reappears as UserState on the completion args.
        Me.InvokeAsync("mobileGetAnswers", New Object() {IDUser}, Me.mobileGetAnswersOperationCompleted, userState)
    End Sub
    
    Private Sub OnmobileGetAnswersOperationCompleted(ByVal arg As Object)
        If (Not (Me.mobileGetAnswersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent mobileGetAnswersCompleted(Me, New mobileGetAnswersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mobilePicture", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function mobilePicture(ByVal IDAnswer As String, ByVal Title As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String) As String
        ' The XmlElement attribute on Data makes the serializer send the bytes as a base64Binary
        ' element, which grows the payload by about a third; for example, 300 bytes become 400
        ' base64 characters.
        Dim results() As Object = Me.Invoke("mobilePicture", New Object() {IDAnswer, Title, Data, Extension})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub mobilePictureAsync(ByVal IDAnswer As String, ByVal Title As String, ByVal Data() As Byte, ByVal Extension As String)
        ' The async overloads carry no serialization attribute of their own; encoding still
        ' follows the synchronous mobilePicture signature, because InvokeAsync looks up metadata
        ' by that name.
        Me.mobilePictureAsync(IDAnswer, Title, Data, Extension, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub mobilePictureAsync(ByVal IDAnswer As String, ByVal Title As String, ByVal Data() As Byte, ByVal Extension As String, ByVal userState As Object)
        If (Me.mobilePictureOperationCompleted Is Nothing) Then
            Me.mobilePictureOperationCompleted = AddressOf Me.OnmobilePictureOperationCompleted
        End If
        ' Title and Extension travel as plain strings beside the base64 Data element, in the same
        ' order as the synchronous call.
        Me.InvokeAsync("mobilePicture", New Object() {IDAnswer, Title, Data, Extension}, Me.mobilePictureOperationCompleted, userState)
    End Sub
    
    Private Sub OnmobilePictureOperationCompleted(ByVal arg As Object)
        If (Not (Me.mobilePictureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent mobilePictureCompleted(Me, New mobilePictureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EPM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EPM(ByVal Client As String, ByVal Site As String, ByVal Asset As String, ByVal Legacy As String, ByVal AssetBrand As String, ByVal AssetModel As String, ByVal AssetClass As String, ByVal Issue As String, ByVal Description As String) As String
        ' Nine strings are sent in order from Client through Description; the reply is a String in
        ' element 0.
        Dim results() As Object = Me.Invoke("EPM", New Object() {Client, Site, Asset, Legacy, AssetBrand, AssetModel, AssetClass, Issue, Description})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EPMAsync(ByVal Client As String, ByVal Site As String, ByVal Asset As String, ByVal Legacy As String, ByVal AssetBrand As String, ByVal AssetModel As String, ByVal AssetClass As String, ByVal Issue As String, ByVal Description As String)
        Me.EPMAsync(Client, Site, Asset, Legacy, AssetBrand, AssetModel, AssetClass, Issue, Description, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EPMAsync(ByVal Client As String, ByVal Site As String, ByVal Asset As String, ByVal Legacy As String, ByVal AssetBrand As String, ByVal AssetModel As String, ByVal AssetClass As String, ByVal Issue As String, ByVal Description As String, ByVal userState As Object)
        If (Me.EPMOperationCompleted Is Nothing) Then
            Me.EPMOperationCompleted = AddressOf Me.OnEPMOperationCompleted
        End If
        ' The array must keep the same nine-value order as the synchronous EPM signature.
        Me.InvokeAsync("EPM", New Object() {Client, Site, Asset, Legacy, AssetBrand, AssetModel, AssetClass, Issue, Description}, Me.EPMOperationCompleted, userState)
    End Sub
    
    Private Sub OnEPMOperationCompleted(ByVal arg As Object)
        If (Not (Me.EPMCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed EPMCompletedEventArgs are built only when a handler is attached, as in the
            ' other completion handlers.
            RaiseEvent EPMCompleted(Me, New EPMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EPMIssuesClear", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EPMIssuesClear(ByVal Site As String, ByVal Legacy As String, ByVal Issue As String, ByVal ClosedDate As Date) As String
        ' ClosedDate is a Date sent as xs:dateTime, so it follows the same Kind-dependent zone
        ' rule as RegisterEvent's EventDate.
        Dim results() As Object = Me.Invoke("EPMIssuesClear", New Object() {Site, Legacy, Issue, ClosedDate})
        ' Returns the String reply from element 0, which is Nothing if the service sent none.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EPMIssuesClearAsync(ByVal Site As String, ByVal Legacy As String, ByVal Issue As String, ByVal ClosedDate As Date)
        ' Forwards with userState Nothing, so overlapping EPMIssuesClear calls cannot be told
        ' apart on completion.
        Me.EPMIssuesClearAsync(Site, Legacy, Issue, ClosedDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EPMIssuesClearAsync(ByVal Site As String, ByVal Legacy As String, ByVal Issue As String, ByVal ClosedDate As Date, ByVal userState As Object)
        ' As for every other operation here, the completion delegate is created once and cached
        ' before the first EPMIssuesClear call starts.
        If (Me.EPMIssuesClearOperationCompleted Is Nothing) Then
            Me.EPMIssuesClearOperationCompleted = AddressOf Me.OnEPMIssuesClearOperationCompleted
        End If
        ' Starts the call with the four values in synchronous order; ClosedDate is boxed with its
        ' Kind unchanged.
        Me.InvokeAsync("EPMIssuesClear", New Object() {Site, Legacy, Issue, ClosedDate}, Me.EPMIssuesClearOperationCompleted, userState)
    End Sub
    
End Class
