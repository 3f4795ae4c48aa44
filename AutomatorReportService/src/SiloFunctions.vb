Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The binding name and namespace must match the service description. Every SOAP action below
''' is built on the same namespace, so changing it on one side only breaks every call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="SiloFunctionsSoap", [Namespace]:="http://tempuri.org/")>  _
Public Class SiloFunctions
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' There is one completion callback per operation. Each is created on the first background
    ''' call of that operation and then reused.
    ''' </summary>
    Private SyvilinReportOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RenderReportOperationCompleted stays Nothing until the first RenderReportAsync call. Only
    ''' that method assigns it, and only it passes it to InvokeAsync.
    ''' </summary>
    Private RenderReportOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' PortalExport has its own callback field, separate from PortalExportExcel. Each operation
    ''' therefore raises only its own completed event, even though their arguments look alike.
    ''' </summary>
    Private PortalExportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PortalExportExcelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PortalReportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MailReportOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' MailReportEx keeps a separate callback from MailReport, so a handler on MailReportCompleted
    ''' never sees MailReportEx replies.
    ''' </summary>
    Private MailReportExOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SiloReportOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is filled on the first SiloClientReportAsync call and then reused for every later one.
    ''' </summary>
    Private SiloClientReportOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LogReportOperationCompleted follows the same lazy pattern as the other nine callback fields.
    ''' </summary>
    Private LogReportOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is true once the caller has assigned UseDefaultCredentials, or when the instance
    ''' started on a non-local URL. While it is false, the Url setter may switch default
    ''' credentials off by itself.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Sub New()
        ' The base constructor runs before the Url assignment below. So the shadowing Url setter
        ' already works on a base-class object, and at that point
        ' useDefaultCredentialsSetExplicitly still holds the Boolean default False.
        MyBase.New
        ' The endpoint comes from application settings. A value that is not an absolute URI
        ' makes construction fail with an exception.
        Me.Url = My.MySettings.Default.Automator_ReportService_SiloFunctions
        ' A localhost URL on port 1024 or above sends the default credentials of the running
        ' process. The flag stays false, so pointing Url at a remote host later clears them
        ' again.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' This assignment goes through the shadowing UseDefaultCredentials setter, which sets
            ' useDefaultCredentialsSetExplicitly to True as a side effect. The next statement must
            ' follow it to put the flag back to False. In the reverse order the flag would end up
            ' True, and the Url setter would never drop these credentials.
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For any other URL the flag is set at once, so changing Url never alters
            ' credentials on this instance.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' This is declared Shadows, not Overrides, so the credential check in the setter runs only
    ''' when the object is used through a SiloFunctions reference. Code that holds it as a
    ''' SoapHttpClientProtocol sets the base Url directly and skips the check.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            ' Reads pass straight through to the base value. Only the setter adds behaviour.
            Return MyBase.Url
        End Get
        Set
            ' The old URL is read from MyBase.Url before the new value is stored below, so
            ' this test must stay ahead of the assignment. If it moved after the assignment,
            ' the old and new URL would be the same, and default credentials would never be
            ' cleared when leaving localhost.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Default credentials are dropped only when all three hold: the old URL was a
                ' local service, nobody assigned UseDefaultCredentials, and the new URL is not
                ' local. This writes through MyBase rather than the shadowing property, so the
                ' explicit-set flag stays false.
                MyBase.UseDefaultCredentials = false
            End If
            ' Example: the old URL is localhost on port 8080, the flag is False and the new URL is
            ' a remote host. All three tests hold, so credentials go off before this store. A new
            ' URL of localhost on port 80 also counts as non-local, because its port is below
            ' 1024. AndAlso short-circuits, so the new value is parsed only when the first two
            ' tests pass. When it is parsed, a malformed string throws before this store and Url
            ' keeps its old value.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is also Shadows. An assignment made through a base-class reference writes the base
    ''' value but leaves the flag False, so the Url setter may still clear credentials later.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            ' This returns the base value, including a False that the Url setter wrote through
            ' MyBase without touching the flag.
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            ' The base value is written before the flag. Nothing between the two statements reads
            ' the flag, so either order gives the same end state.
            MyBase.UseDefaultCredentials = value
            ' Any assignment, even of the value already in effect, sets the flag for good.
            ' From then on the Url setter leaves credentials alone.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    '''<remarks/>
    Public Event SyvilinReportCompleted As SyvilinReportCompletedEventHandler
    
    '''<remarks/>
    Public Event RenderReportCompleted As RenderReportCompletedEventHandler
    
    '''<remarks/>
    Public Event PortalExportCompleted As PortalExportCompletedEventHandler
    
    '''<remarks/>
    Public Event PortalExportExcelCompleted As PortalExportExcelCompletedEventHandler
    
    '''<remarks/>
    Public Event PortalReportCompleted As PortalReportCompletedEventHandler
    
    '''<remarks/>
    Public Event MailReportCompleted As MailReportCompletedEventHandler
    
    '''<remarks/>
    Public Event MailReportExCompleted As MailReportExCompletedEventHandler
    
    '''<remarks/>
    Public Event SiloReportCompleted As SiloReportCompletedEventHandler
    
    '''<remarks/>
    Public Event SiloClientReportCompleted As SiloClientReportCompletedEventHandler
    
    '''<remarks/>
    Public Event LogReportCompleted As LogReportCompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SyvilinReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SyvilinReport(ByVal ReportPath As String, ByVal FileName As String, ByVal ParamNames() As String, ByVal ParamValues() As String) As String
        ' Values are matched to this method's parameters by position, so the array must list
        ' them in signature order. The first result element holds the operation's return
        ' value.
        Dim results() As Object = Me.Invoke("SyvilinReport", New Object() {ReportPath, FileName, ParamNames, ParamValues})
        ' Invoke has already turned a SOAP fault into an exception by the time this runs, so the
        ' conversion only sees a successful reply. The method has no ByRef parameters, so the
        ' reply array carries just the return value. A Nothing element comes back as Nothing, not
        ' as an error.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SyvilinReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal ParamNames() As String, ByVal ParamValues() As String)
        ' This passes Nothing as userState, so the completion event cannot tell such calls
        ' apart.
        Me.SyvilinReportAsync(ReportPath, FileName, ParamNames, ParamValues, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SyvilinReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal ParamNames() As String, ByVal ParamValues() As String, ByVal userState As Object)
        ' The delegate is built on first use and stored, so every later call hands InvokeAsync the
        ' same callback instance. Each other Async method repeats this check-then-assign for its
        ' own field.
        If (Me.SyvilinReportOperationCompleted Is Nothing) Then
            Me.SyvilinReportOperationCompleted = AddressOf Me.OnSyvilinReportOperationCompleted
        End If
        ' This returns without waiting for the reply. The completion callback runs on the
        ' synchronization context that was current when this was called, so a UI caller gets
        ' its event on the UI thread. userState comes back in the event args and is the key
        ' that CancelAsync matches.
        Me.InvokeAsync("SyvilinReport", New Object() {ReportPath, FileName, ParamNames, ParamValues}, Me.SyvilinReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync calls this with its completion data typed as Object. The cast below relies on
    ''' that data being the InvokeCompletedEventArgs that InvokeAsync supplies.
    ''' </summary>
    Private Sub OnSyvilinReportOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of the call, including any Error, is dropped
        ' without notice.
        If (Not (Me.SyvilinReportCompletedEvent) Is Nothing) Then
            ' UserState here is whatever was passed to SyvilinReportAsync, or Nothing when the
            ' four-argument overload was used.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed on with Results. A handler has to check them
            ' before relying on the returned string.
            RaiseEvent SyvilinReportCompleted(Me, New SyvilinReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RenderReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RenderReport(ByVal ReportPath As String, ByVal FileName As String, ByVal ParamNames() As String, ByVal ParamValues() As String) As String
        ' This sends the same four arguments in the same order as SyvilinReport, but to a
        ' separate operation on the service.
        Dim results() As Object = Me.Invoke("RenderReport", New Object() {ReportPath, FileName, ParamNames, ParamValues})
        ' This converts the first reply element in the same way as SyvilinReport. Nothing else in
        ' the reply is read.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RenderReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal ParamNames() As String, ByVal ParamValues() As String)
        ' Handlers of RenderReportCompleted see UserState as Nothing for calls that come through
        ' this overload.
        Me.RenderReportAsync(ReportPath, FileName, ParamNames, ParamValues, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RenderReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal ParamNames() As String, ByVal ParamValues() As String, ByVal userState As Object)
        ' This field points at OnRenderReportOperationCompleted, which is the only route by which
        ' RenderReportCompleted is raised.
        If (Me.RenderReportOperationCompleted Is Nothing) Then
            Me.RenderReportOperationCompleted = AddressOf Me.OnRenderReportOperationCompleted
        End If
        ' The operation name string must equal the name of the synchronous method. InvokeAsync
        ' finds the SOAP metadata, including the SoapDocumentMethod attribute, by that name. The
        ' values must stay in signature order, because they are mapped by position.
        Me.InvokeAsync("RenderReport", New Object() {ReportPath, FileName, ParamNames, ParamValues}, Me.RenderReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This runs once for each finished RenderReportAsync call, including failed and cancelled
    ''' ones.
    ''' </summary>
    Private Sub OnRenderReportOperationCompleted(ByVal arg As Object)
        ' RenderReportCompletedEvent is the hidden backing field that Visual Basic creates for the
        ' RenderReportCompleted event. It is Nothing while no handler is attached, and in that
        ' case the reply is dropped.
        If (Not (Me.RenderReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array goes to RenderReportCompletedEventArgs unread. Its Result property
            ' converts it later, but only after checking Error and Cancelled.
            RaiseEvent RenderReportCompleted(Me, New RenderReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PortalExport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PortalExport(ByVal ConnectionString As String, ByVal SQL As String) As String
        ' ConnectionString and SQL are not inspected on this side. Both go to the service
        ' exactly as given.
        Dim results() As Object = Me.Invoke("PortalExport", New Object() {ConnectionString, SQL})
        ' PortalExport returns one string, whose content is decided by the service. This method
        ' only converts the first reply element.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PortalExportAsync(ByVal ConnectionString As String, ByVal SQL As String)
        ' Calls made through this overload carry Nothing as UserState into PortalExportCompleted.
        Me.PortalExportAsync(ConnectionString, SQL, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PortalExportAsync(ByVal ConnectionString As String, ByVal SQL As String, ByVal userState As Object)
        ' The PortalExport path shares no field or event with the PortalExportExcel path, even
        ' though both take the same two arguments.
        If (Me.PortalExportOperationCompleted Is Nothing) Then
            Me.PortalExportOperationCompleted = AddressOf Me.OnPortalExportOperationCompleted
        End If
        ' This is a two-element array, ConnectionString then SQL, in the same order as the
        ' synchronous PortalExport.
        Me.InvokeAsync("PortalExport", New Object() {ConnectionString, SQL}, Me.PortalExportOperationCompleted, userState)
    End Sub
    
    Private Sub OnPortalExportOperationCompleted(ByVal arg As Object)
        ' With no PortalExportCompleted handler attached, the reply and any error are discarded
        ' here.
        If (Not (Me.PortalExportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler that reads e.Result after a failed call gets an exception from the Result
            ' getter, not a Nothing string.
            RaiseEvent PortalExportCompleted(Me, New PortalExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PortalExportExcel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PortalExportExcel(ByVal ConnectionString As String, ByVal SQL As String) As String
        ' This takes the same arguments as PortalExport but calls the spreadsheet operation.
        Dim results() As Object = Me.Invoke("PortalExportExcel", New Object() {ConnectionString, SQL})
        ' This is the same single-string conversion as PortalExport. The reply array holds only
        ' the return value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PortalExportExcelAsync(ByVal ConnectionString As String, ByVal SQL As String)
        ' This forwards to the five-argument overload with Nothing as userState, like every other
        ' short overload in this class.
        Me.PortalExportExcelAsync(ConnectionString, SQL, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PortalExportExcelAsync(ByVal ConnectionString As String, ByVal SQL As String, ByVal userState As Object)
        ' The callback for the spreadsheet operation is created here, on the first call only.
        If (Me.PortalExportExcelOperationCompleted Is Nothing) Then
            Me.PortalExportExcelOperationCompleted = AddressOf Me.OnPortalExportExcelOperationCompleted
        End If
        ' Completion for this request comes back only through PortalExportExcelOperationCompleted,
        ' never through the PortalExport callback.
        Me.InvokeAsync("PortalExportExcel", New Object() {ConnectionString, SQL}, Me.PortalExportExcelOperationCompleted, userState)
    End Sub
    
    Private Sub OnPortalExportExcelOperationCompleted(ByVal arg As Object)
        ' The handler check comes before the cast, so an unobserved call costs only this test.
        If (Not (Me.PortalExportExcelCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are copied into the args unchanged. The args object itself
            ' decides when to throw them.
            RaiseEvent PortalExportExcelCompleted(Me, New PortalExportExcelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PortalReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PortalReport(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String) As String
        ' This sends parameter names and values as two single strings, unlike SyvilinReport
        ' and RenderReport, which take arrays. How the strings are split is decided by the
        ' service.
        Dim results() As Object = Me.Invoke("PortalReport", New Object() {ReportPath, FileName, RawParamNames, RawParamValues})
        ' RawParamNames and RawParamValues are neither split nor compared here. A mismatch between
        ' them shows up only in what the service returns.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PortalReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String)
        ' PortalReportCompleted handlers see Nothing as UserState for calls made through this
        ' overload.
        Me.PortalReportAsync(ReportPath, FileName, RawParamNames, RawParamValues, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PortalReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String, ByVal userState As Object)
        ' This is the lazy callback setup for PortalReport, done once per instance.
        If (Me.PortalReportOperationCompleted Is Nothing) Then
            Me.PortalReportOperationCompleted = AddressOf Me.OnPortalReportOperationCompleted
        End If
        ' The array holds four strings: ReportPath and FileName first, then the raw name and value
        ' strings.
        Me.InvokeAsync("PortalReport", New Object() {ReportPath, FileName, RawParamNames, RawParamValues}, Me.PortalReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnPortalReportOperationCompleted(ByVal arg As Object)
        ' A completed call with no PortalReportCompleted handler is not reported anywhere.
        If (Not (Me.PortalReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is passed on so that a handler can tell which of several PortalReportAsync
            ' calls has finished.
            RaiseEvent PortalReportCompleted(Me, New PortalReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MailReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MailReport(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String) As String
        ' This uses the same raw-string parameter form as PortalReport.
        Dim results() As Object = Me.Invoke("MailReport", New Object() {ReportPath, FileName, RawParamNames, RawParamValues})
        ' The first reply element is converted to String. Its meaning is defined by the service.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub MailReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String)
        ' The forwarding overload passes Nothing as userState.
        Me.MailReportAsync(ReportPath, FileName, RawParamNames, RawParamValues, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MailReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String, ByVal userState As Object)
        ' MailReport keeps its own callback, created on the first MailReportAsync call.
        If (Me.MailReportOperationCompleted Is Nothing) Then
            Me.MailReportOperationCompleted = AddressOf Me.OnMailReportOperationCompleted
        End If
        ' The argument order matches MailReport: path, file name, raw names, raw values.
        Me.InvokeAsync("MailReport", New Object() {ReportPath, FileName, RawParamNames, RawParamValues}, Me.MailReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnMailReportOperationCompleted(ByVal arg As Object)
        ' This reports MailReport replies only when a MailReportCompleted handler is attached.
        If (Not (Me.MailReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results stays unread until a handler asks for e.Result.
            RaiseEvent MailReportCompleted(Me, New MailReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MailReportEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MailReportEx(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String) As String
        ' The arguments match MailReport; only the operation name differs.
        Dim results() As Object = Me.Invoke("MailReportEx", New Object() {ReportPath, FileName, RawParamNames, RawParamValues})
        ' This is the same conversion as MailReport, applied to the MailReportEx reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub MailReportExAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String)
        ' This overload supplies Nothing as userState.
        Me.MailReportExAsync(ReportPath, FileName, RawParamNames, RawParamValues, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MailReportExAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String, ByVal userState As Object)
        ' The callback field is distinct from MailReportOperationCompleted, so the two mail
        ' operations never share completion events.
        If (Me.MailReportExOperationCompleted Is Nothing) Then
            Me.MailReportExOperationCompleted = AddressOf Me.OnMailReportExOperationCompleted
        End If
        ' The operation name must read "MailReportEx". Using "MailReport" here would route the
        ' reply to the wrong metadata and the wrong callback.
        Me.InvokeAsync("MailReportEx", New Object() {ReportPath, FileName, RawParamNames, RawParamValues}, Me.MailReportExOperationCompleted, userState)
    End Sub
    
    Private Sub OnMailReportExOperationCompleted(ByVal arg As Object)
        ' MailReportExCompleted must have a handler, or the outcome is lost.
        If (Not (Me.MailReportExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed along for the handler to inspect before it reads
            ' Result.
            RaiseEvent MailReportExCompleted(Me, New MailReportExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiloReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiloReport(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String) As String
        ' This uses the same raw-string parameter form as PortalReport.
        Dim results() As Object = Me.Invoke("SiloReport", New Object() {ReportPath, FileName, RawParamNames, RawParamValues})
        ' SiloReport returns a single string taken from the first reply element.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SiloReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String)
        ' The short overload passes Nothing as userState.
        Me.SiloReportAsync(ReportPath, FileName, RawParamNames, RawParamValues, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SiloReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParamNames As String, ByVal RawParamValues As String, ByVal userState As Object)
        ' This is created once per instance, on the first SiloReportAsync call.
        If (Me.SiloReportOperationCompleted Is Nothing) Then
            Me.SiloReportOperationCompleted = AddressOf Me.OnSiloReportOperationCompleted
        End If
        ' The array holds four positional values, in the same order as the SiloReport signature.
        Me.InvokeAsync("SiloReport", New Object() {ReportPath, FileName, RawParamNames, RawParamValues}, Me.SiloReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnSiloReportOperationCompleted(ByVal arg As Object)
        ' The body runs only when SiloReportCompleted has at least one handler.
        If (Not (Me.SiloReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args carry the reply array unconverted. Conversion happens in
            ' SiloReportCompletedEventArgs.Result.
            RaiseEvent SiloReportCompleted(Me, New SiloReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SiloClientReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SiloClientReport(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParams As String) As String
        ' Names and values travel together in one RawParams string, not as a separate pair.
        Dim results() As Object = Me.Invoke("SiloClientReport", New Object() {ReportPath, FileName, RawParams})
        ' The single RawParams string is forwarded as given. Any format it needs is decided by the
        ' service.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SiloClientReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParams As String)
        ' This overload passes Nothing as userState.
        Me.SiloClientReportAsync(ReportPath, FileName, RawParams, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SiloClientReportAsync(ByVal ReportPath As String, ByVal FileName As String, ByVal RawParams As String, ByVal userState As Object)
        ' The callback for SiloClientReport is set on first use.
        If (Me.SiloClientReportOperationCompleted Is Nothing) Then
            Me.SiloClientReportOperationCompleted = AddressOf Me.OnSiloClientReportOperationCompleted
        End If
        ' This is a three-element array: ReportPath, FileName, RawParams.
        Me.InvokeAsync("SiloClientReport", New Object() {ReportPath, FileName, RawParams}, Me.SiloClientReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnSiloClientReportOperationCompleted(ByVal arg As Object)
        ' With no SiloClientReportCompleted handler attached, the finished call is silently
        ' ignored.
        If (Not (Me.SiloClientReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the same UserState that was given to SiloClientReportAsync.
            RaiseEvent SiloClientReportCompleted(Me, New SiloClientReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LogReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LogReport(ByVal Engine As String, ByVal ReportTitle As String, ByVal FileTitle As String, ByVal Recipient As String, ByVal Result As String) As String
        ' These five strings are sent in signature order: Engine, ReportTitle, FileTitle,
        ' Recipient, Result.
        Dim results() As Object = Me.Invoke("LogReport", New Object() {Engine, ReportTitle, FileTitle, Recipient, Result})
        ' The reply string is taken from the first element, as for every operation in this class.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LogReportAsync(ByVal Engine As String, ByVal ReportTitle As String, ByVal FileTitle As String, ByVal Recipient As String, ByVal Result As String)
        ' This forwards with Nothing as userState.
        Me.LogReportAsync(Engine, ReportTitle, FileTitle, Recipient, Result, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LogReportAsync(ByVal Engine As String, ByVal ReportTitle As String, ByVal FileTitle As String, ByVal Recipient As String, ByVal Result As String, ByVal userState As Object)
        ' LogReport is the last lazily created callback. It follows the same pattern as the rest.
        If (Me.LogReportOperationCompleted Is Nothing) Then
            Me.LogReportOperationCompleted = AddressOf Me.OnLogReportOperationCompleted
        End If
        ' The five values must stay in the same order as the LogReport parameters, since they are
        ' matched by position.
        Me.InvokeAsync("LogReport", New Object() {Engine, ReportTitle, FileTitle, Recipient, Result}, Me.LogReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnLogReportOperationCompleted(ByVal arg As Object)
        ' LogReportCompleted needs a handler, or the outcome of the log call is not seen.
        If (Not (Me.LogReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' LogReportCompletedEventArgs holds the reply until Result is read.
            RaiseEvent LogReportCompleted(Me, New LogReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' This cancels only the pending call that was started with a matching userState. Calls
        ' already finished are not affected.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' The constructor and the Url setter both call this. A URL counts as local only when its host
    ''' equals localhost in any letter case and its port is 1024 or higher.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing returns false rather than reaching the Uri parse.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            ' An empty URL cannot name a local service, so the parse below is skipped.
            Return false
        End If
        ' A relative or malformed URL throws UriFormatException here instead of returning
        ' false.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            ' Both conditions hold, so the caller treats this URL as a local service.
            Return true
        End If
        ' This covers remote hosts, and localhost on a port below 1024.
        Return false
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SyvilinReportCompletedEventHandler(ByVal sender As Object, ByVal e As SyvilinReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SyvilinReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds the reply array exactly as the completion callback passed it. Nothing in this
    ''' class changes or copies it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This constructor is Friend, so only code in the same assembly can build these args. In the
    ''' code shown, only OnSyvilinReportOperationCompleted does.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The AsyncCompletedEventArgs base stores Error, Cancelled and UserState and exposes them
        ' as properties.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
            ' Error is set, or an InvalidOperationException when the call was cancelled. Result is
            ' therefore usable only after a successful call.
            Me.RaiseExceptionIfNecessary
            ' This is reached only after the guard above passes, so the index reads a real reply.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub RenderReportCompletedEventHandler(ByVal sender As Object, ByVal e As RenderReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RenderReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This is the raw RenderReport reply array, kept until Result is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' As with the other args types, this is built only inside the assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Errors and cancellation surface when Result is read, not when the event is raised.
            Me.RaiseExceptionIfNecessary
            ' The first element is the operation's string return value.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub PortalExportCompletedEventHandler(ByVal sender As Object, ByVal e As PortalExportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PortalExportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds the PortalExport reply array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' This guard is the same as in every Result getter of these ten args types.
            Me.RaiseExceptionIfNecessary
            ' The conversion uses the same element index as the synchronous PortalExport.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub PortalExportExcelCompletedEventHandler(ByVal sender As Object, ByVal e As PortalExportExcelCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PortalExportExcelCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds the PortalExportExcel reply array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' A handler that checks e.Error first can avoid the exception this call throws.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element is returned as Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub PortalReportCompletedEventHandler(ByVal sender As Object, ByVal e As PortalReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PortalReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds the PortalReport reply array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' A cancelled PortalReportAsync call makes this throw InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' This matches the conversion in the synchronous PortalReport.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub MailReportCompletedEventHandler(ByVal sender As Object, ByVal e As MailReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MailReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds the MailReport reply array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' A transport or SOAP failure comes back here wrapped in a TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub MailReportExCompletedEventHandler(ByVal sender As Object, ByVal e As MailReportExCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MailReportExCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds the MailReportEx reply array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' The same guard applies before the reply is touched.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiloReportCompletedEventHandler(ByVal sender As Object, ByVal e As SiloReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SiloReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds the SiloReport reply array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Reading Result on a failed call throws here instead of returning a value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub SiloClientReportCompletedEventHandler(ByVal sender As Object, ByVal e As SiloClientReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SiloClientReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds the SiloClientReport reply array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' The guard runs on every read of Result, not just the first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
Public Delegate Sub LogReportCompletedEventHandler(ByVal sender As Object, ByVal e As LogReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class LogReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds the LogReport reply array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' The last Result getter uses the same guard as the rest, so failures surface only
            ' when the result is requested.
            Me.RaiseExceptionIfNecessary
            ' The first element is the string that the LogReport operation returned.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
