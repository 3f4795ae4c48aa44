Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class SiloFunctions
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' In wrapped literal style the request element is named after the operation and each child
    ''' element after a parameter name, all in the tempuri.org namespace. Renaming the method,
    ''' NumberPlate or IDNeural changes the XML, and the server then stops binding the values.
    ''' The first string is sent as the SOAPAction header and has to match what the server
    ''' expects for this operation. The same holds for every operation in this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckPlateAsync", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function CheckPlateAsync(ByVal NumberPlate As String, ByVal IDNeural As Double) As TaskOfString
        ' Invoke maps this array onto the method's parameters by position, so the order must
        ' follow the signature above. The call blocks until the response arrives. A SOAP fault
        ' from the server surfaces as a SoapException, and a transport failure surfaces as a
        ' WebException.
        Dim results() As Object = Me.Invoke("CheckPlateAsync", New Object() {NumberPlate, IDNeural})
        ' results(0) holds the return value, and any ByRef parameters would follow it in the
        ' array. The server operation itself is named CheckPlateAsync, which is why the
        ' background variant below ends in AsyncAsync. This call is a blocking one like all
        ' the others and hands back a TaskOfString.
        Return CType(results(0), TaskOfString)
    End Function

    ''' <summary>
    ''' This overload passes Nothing as userState, so only one such call can be outstanding on
    ''' this instance at a time. Starting a second before the first has completed throws, asking
    ''' for a unique state object.
    ''' </summary>
    Public Overloads Sub CheckPlateAsyncAsync(ByVal NumberPlate As String, ByVal IDNeural As Double)
        ' The base class keeps one table of pending calls per proxy instance, keyed by userState
        ' for every operation alike, and Nothing counts as a single shared key. So this call also
        ' throws while a TrapsAsync, SitesAsync or any other call started without a state object
        ' is still pending on the same proxy.
        Me.CheckPlateAsyncAsync(NumberPlate, IDNeural, Nothing)
    End Sub

    ''' <summary>
    ''' This overload returns once the request is queued, and the outcome is known only through
    ''' CheckPlateAsyncCompleted. Exceptions that the blocking CheckPlateAsync would throw, such as
    ''' a SoapException for a server fault, arrive in the event's Error instead. CancelAsync on the
    ''' base class takes this same userState to abort the pending call.
    ''' </summary>
    Public Overloads Sub CheckPlateAsyncAsync(ByVal NumberPlate As String, ByVal IDNeural As Double, ByVal userState As Object)
        ' The callback delegate is built on first use and then kept, so repeated calls reuse
        ' one instance instead of allocating a new one each time.
        If (Me.CheckPlateAsyncOperationCompleted Is Nothing) Then
            ' The stored delegate is the callback InvokeAsync posts to when the call ends, whether
            ' it succeeded, failed or was cancelled. Each operation keeps its own such field, so a
            ' completion is routed to the event of the operation that started it.
            Me.CheckPlateAsyncOperationCompleted = AddressOf Me.OnCheckPlateAsyncOperationCompleted
        End If
        ' userState comes back unchanged in the completed event's UserState. It is how a
        ' handler tells overlapping calls apart, so each pending call on this instance needs a
        ' distinct value.
        Me.InvokeAsync("CheckPlateAsync", New Object() {NumberPlate, IDNeural}, Me.CheckPlateAsyncOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Nothing in this class calls this method directly. It runs through the delegate stored above,
    ''' and arg is the completion object InvokeAsync built for that one call.
    ''' </summary>
    Private Sub OnCheckPlateAsyncOperationCompleted(ByVal arg As Object)
        ' CheckPlateAsyncCompletedEvent is the backing field Visual Basic creates for the
        ' CheckPlateAsyncCompleted event. It is Nothing while no handler is attached, and in
        ' that case both the result and any error of the finished call are discarded.
        If (Not (Me.CheckPlateAsyncCompletedEvent) Is Nothing) Then
            ' The cast is needed because the callback receives arg as Object. The base class fills
            ' it with an InvokeCompletedEventArgs whose Results array has the same layout as the
            ' one the blocking Invoke returns, with the return value first.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the synchronization context that was current when
            ' CheckPlateAsyncAsync was called, so a handler attached from a UI thread can
            ' update controls directly. Error and Cancelled are passed through with Results,
            ' and a handler should check them before reading the result.
            RaiseEvent CheckPlateAsyncCompleted(Me, New CheckPlateAsyncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Under the same wrapped literal contract, the request element is Traps with the children
    ''' Blade then Raw. The reply is read from a TrapsResponse element, and its TrapsResult child
    ''' becomes results(0).
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Traps", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Traps(ByVal Blade As String, ByVal Raw As String) As String
        ' Both arguments are strings, so swapping them in this array would compile and run but
        ' send each value under the other's element name. The server would then receive Raw's text
        ' as Blade, and nothing on the client side would report it.
        Dim results() As Object = Me.Invoke("Traps", New Object() {Blade, Raw})
        ' The reply is handed back as the raw string. Any structure inside it is left for the
        ' caller to parse, and the same applies to every operation here that returns String.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Like every overload here that omits userState, this one uses the single shared Nothing key.
    ''' It throws if any such call is still outstanding on this proxy, whichever operation started
    ''' it.
    ''' </summary>
    Public Overloads Sub TrapsAsync(ByVal Blade As String, ByVal Raw As String)
        Me.TrapsAsync(Blade, Raw, Nothing)
    End Sub

    ''' <summary>
    ''' Handlers of TrapsCompleted get the same unparsed string the blocking Traps returns, or an
    ''' Error in its place when the call failed.
    ''' </summary>
    Public Overloads Sub TrapsAsync(ByVal Blade As String, ByVal Raw As String, ByVal userState As Object)
        If (Me.TrapsOperationCompleted Is Nothing) Then
            ' The delegate is built once and then reused, as in CheckPlateAsyncAsync. It is
            ' assigned only while the field is Nothing, so later calls never replace it.
            Me.TrapsOperationCompleted = AddressOf Me.OnTrapsOperationCompleted
        End If
        ' This array must mirror the one in Traps, because InvokeAsync serializes it against the
        ' blocking method's signature. A parameter that is added to one of the two methods and not
        ' the other throws the positions out of line.
        Me.InvokeAsync("Traps", New Object() {Blade, Raw}, Me.TrapsOperationCompleted, userState)
    End Sub

    Private Sub OnTrapsOperationCompleted(ByVal arg As Object)
        ' A handler has to be attached before the reply comes back. This check runs once for each
        ' completion, so a handler attached afterwards sees nothing for calls that have already
        ' finished.
        If (Not (Me.TrapsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new event args object is built for each completion and carries that call's
            ' userState. One handler can therefore serve several overlapping TrapsAsync calls and
            ' tell them apart.
            RaiseEvent TrapsCompleted(Me, New TrapsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The request carries six children in the order IDPrinciple, Name, Surname, Reason, MyGUID,
    ''' Photo. The server binds them by element name within the RegisterPerson element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterPerson", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RegisterPerson(ByVal IDPrinciple As String, ByVal Name As String, ByVal Surname As String, ByVal Reason As String, ByVal MyGUID As String, ByVal Photo As String) As String
        ' Photo is a String, unlike the Byte() Data of SaveAnswerPhoto, so the caller must already
        ' have turned any image into text. The proxy writes it as ordinary element content with
        ' XML escaping, not as base64Binary.
        Dim results() As Object = Me.Invoke("RegisterPerson", New Object() {IDPrinciple, Name, Surname, Reason, MyGUID, Photo})
        ' A SOAP fault never reaches this line, because Invoke throws first. A returned string
        ' therefore always comes from a normal response element.
        Return CType(results(0), String)
    End Function

    Public Overloads Sub RegisterPersonAsync(ByVal IDPrinciple As String, ByVal Name As String, ByVal Surname As String, ByVal Reason As String, ByVal MyGUID As String, ByVal Photo As String)
        ' This overload forwards with Nothing, so the shared-key rule for calls without a state
        ' object applies here as well.
        Me.RegisterPersonAsync(IDPrinciple, Name, Surname, Reason, MyGUID, Photo, Nothing)
    End Sub

    ''' <summary>
    ''' The seventh argument, userState, is never serialized. It only tags the completion, and the
    ''' request body holds just the six strings.
    ''' </summary>
    Public Overloads Sub RegisterPersonAsync(ByVal IDPrinciple As String, ByVal Name As String, ByVal Surname As String, ByVal Reason As String, ByVal MyGUID As String, ByVal Photo As String, ByVal userState As Object)
        If (Me.RegisterPersonOperationCompleted Is Nothing) Then
            Me.RegisterPersonOperationCompleted = AddressOf Me.OnRegisterPersonOperationCompleted
        End If
        ' The six values sit in the same order as in RegisterPerson. Reordering either array on
        ' its own sends mismatched fields under valid-looking element names.
        Me.InvokeAsync("RegisterPerson", New Object() {IDPrinciple, Name, Surname, Reason, MyGUID, Photo}, Me.RegisterPersonOperationCompleted, userState)
    End Sub

    Private Sub OnRegisterPersonOperationCompleted(ByVal arg As Object)
        ' As with TrapsCompleted, the reply is dropped when no RegisterPersonCompleted handler is
        ' attached at the moment the call finishes.
        If (Not (Me.RegisterPersonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState here is the object that was passed to RegisterPersonAsync, or Nothing when
            ' the shorter overload was used.
            RaiseEvent RegisterPersonCompleted(Me, New RegisterPersonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' MyGUID is the only child element of this request, with the same element name it has in
    ''' RegisterPerson and Answer. The proxy does not check its content, and whatever string the
    ''' caller supplies is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterPersonDone", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RegisterPersonDone(ByVal MyGUID As String) As String
        ' The array has one element and there are no ByRef parameters, so results(0) is the only
        ' slot in the reply.
        Dim results() As Object = Me.Invoke("RegisterPersonDone", New Object() {MyGUID})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub RegisterPersonDoneAsync(ByVal MyGUID As String)
        ' The call is forwarded with Nothing, which makes it subject to the shared null-key check
        ' of the base class.
        Me.RegisterPersonDoneAsync(MyGUID, Nothing)
    End Sub

    Public Overloads Sub RegisterPersonDoneAsync(ByVal MyGUID As String, ByVal userState As Object)
        If (Me.RegisterPersonDoneOperationCompleted Is Nothing) Then
            Me.RegisterPersonDoneOperationCompleted = AddressOf Me.OnRegisterPersonDoneOperationCompleted
        End If
        ' The string "RegisterPersonDone" is matched to the blocking method by name. Renaming that
        ' method without changing this literal breaks the background call at run time, not at
        ' compile time.
        Me.InvokeAsync("RegisterPersonDone", New Object() {MyGUID}, Me.RegisterPersonDoneOperationCompleted, userState)
    End Sub

    Private Sub OnRegisterPersonDoneOperationCompleted(ByVal arg As Object)
        ' Same rule as for the other events: without a RegisterPersonDoneCompleted handler, the
        ' outcome of the call is discarded.
        If (Not (Me.RegisterPersonDoneCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RegisterPersonDoneCompleted(Me, New RegisterPersonDoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The request element is DarkDatabase with the children IDUser then Keyword. Both are plain
    ''' strings and are sent in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DarkDatabase", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function DarkDatabase(ByVal IDUser As String, ByVal Keyword As String) As String
        ' Keyword is sent as the caller gave it. The proxy neither trims nor alters it beyond the
        ' XML escaping the serializer applies to every string.
        Dim results() As Object = Me.Invoke("DarkDatabase", New Object() {IDUser, Keyword})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub DarkDatabaseAsync(ByVal IDUser As String, ByVal Keyword As String)
        ' Forwarding with Nothing means that a second DarkDatabaseAsync without a state object,
        ' started before this one completes, throws.
        Me.DarkDatabaseAsync(IDUser, Keyword, Nothing)
    End Sub

    Public Overloads Sub DarkDatabaseAsync(ByVal IDUser As String, ByVal Keyword As String, ByVal userState As Object)
        If (Me.DarkDatabaseOperationCompleted Is Nothing) Then
            Me.DarkDatabaseOperationCompleted = AddressOf Me.OnDarkDatabaseOperationCompleted
        End If
        ' The operation name and the array here must stay in step with DarkDatabase above, because
        ' the base class serializes against that method's signature.
        Me.InvokeAsync("DarkDatabase", New Object() {IDUser, Keyword}, Me.DarkDatabaseOperationCompleted, userState)
    End Sub

    Private Sub OnDarkDatabaseOperationCompleted(ByVal arg As Object)
        ' The handler runs on the context captured when DarkDatabaseAsync was called, so the
        ' completion can arrive long after the calling method has returned.
        If (Not (Me.DarkDatabaseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DarkDatabaseCompleted(Me, New DarkDatabaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The operation name ceoSubmit keeps its lower-case first letter in the SOAPAction, the
    ''' request element and both Invoke calls. XML names are case-sensitive, so writing CeoSubmit in
    ''' any one of them would stop the server from matching the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ceoSubmit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ceoSubmit(ByVal ID As String, ByVal DeviceID As String) As String
        ' ID and DeviceID are both strings, so a numeric ID must be formatted by the caller. The
        ' text chosen there, such as "42" or "42.0", is exactly what the server receives.
        Dim results() As Object = Me.Invoke("ceoSubmit", New Object() {ID, DeviceID})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub ceoSubmitAsync(ByVal ID As String, ByVal DeviceID As String)
        ' The call is forwarded with Nothing, so the rule of one pending call per null key
        ' applies.
        Me.ceoSubmitAsync(ID, DeviceID, Nothing)
    End Sub

    Public Overloads Sub ceoSubmitAsync(ByVal ID As String, ByVal DeviceID As String, ByVal userState As Object)
        If (Me.ceoSubmitOperationCompleted Is Nothing) Then
            ' The handler name is On followed by the operation name, which gives
            ' OnceoSubmitOperationCompleted with no capital letter after On.
            Me.ceoSubmitOperationCompleted = AddressOf Me.OnceoSubmitOperationCompleted
        End If
        Me.InvokeAsync("ceoSubmit", New Object() {ID, DeviceID}, Me.ceoSubmitOperationCompleted, userState)
    End Sub

    Private Sub OnceoSubmitOperationCompleted(ByVal arg As Object)
        ' Without a ceoSubmitCompleted handler, the reply and any fault from a finished
        ' ceoSubmitAsync are dropped.
        If (Not (Me.ceoSubmitCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ceoSubmitCompleted(Me, New ceoSubmitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' idem is the only operation in this class that returns a Double. The idemResult element must
    ''' hold xs:double text, such as 3.5 or INF.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/idem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function idem(ByVal Serial As String, ByVal Barcode As String) As Double
        ' Serial comes before Barcode. Both are strings, so swapped arguments would still
        ' serialize cleanly, under the wrong element names.
        Dim results() As Object = Me.Invoke("idem", New Object() {Serial, Barcode})
        ' The response element is deserialized straight to a Double, so CType only unboxes it.
        ' Text that is not a valid xs:double fails during deserialization inside Invoke, not
        ' on this line.
        Return CType(results(0), Double)
    End Function

    Public Overloads Sub idemAsync(ByVal Serial As String, ByVal Barcode As String)
        ' The call is forwarded with Nothing, so it clashes with any other pending call on this
        ' proxy that was started without a state object.
        Me.idemAsync(Serial, Barcode, Nothing)
    End Sub

    ''' <summary>
    ''' The Double reaches idemCompleted handlers boxed inside Results, in the same slot the
    ''' blocking idem unboxes from.
    ''' </summary>
    Public Overloads Sub idemAsync(ByVal Serial As String, ByVal Barcode As String, ByVal userState As Object)
        If (Me.idemOperationCompleted Is Nothing) Then
            Me.idemOperationCompleted = AddressOf Me.OnidemOperationCompleted
        End If
        ' The array order Serial, Barcode must match the idem signature, because serialization
        ' follows that signature's positions.
        Me.InvokeAsync("idem", New Object() {Serial, Barcode}, Me.idemOperationCompleted, userState)
    End Sub

    Private Sub OnidemOperationCompleted(ByVal arg As Object)
        ' The completion is delivered only when an idemCompleted handler is attached at the moment
        ' the call finishes.
        If (Not (Me.idemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent idemCompleted(Me, New idemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sites, MySites, ObservationSites and AssetSites send the same shape, a single Serial string,
    ''' and each returns a String. The server tells them apart only by the SOAPAction and the
    ''' request element name, so calling the wrong one raises no error on the client side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Sites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Sites(ByVal Serial As String) As String
        ' Serial is the only child element, so there is no order to keep here. Its name still has
        ' to match what the server binds.
        Dim results() As Object = Me.Invoke("Sites", New Object() {Serial})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub SitesAsync(ByVal Serial As String)
        ' The call is forwarded with Nothing, so the shared null-key check applies.
        Me.SitesAsync(Serial, Nothing)
    End Sub

    Public Overloads Sub SitesAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.SitesOperationCompleted Is Nothing) Then
            Me.SitesOperationCompleted = AddressOf Me.OnSitesOperationCompleted
        End If
        ' Serialization follows the blocking Sites signature, which InvokeAsync finds through this
        ' operation name.
        Me.InvokeAsync("Sites", New Object() {Serial}, Me.SitesOperationCompleted, userState)
    End Sub

    Private Sub OnSitesOperationCompleted(ByVal arg As Object)
        ' Without a SitesCompleted handler, the reply of a finished SitesAsync is dropped.
        If (Not (Me.SitesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SitesCompleted(Me, New SitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The request has the same single-Serial shape as Sites. Only the name MySites, in the
    ''' attribute and in both Invoke calls, sets it apart.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MySites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function MySites(ByVal Serial As String) As String
        ' results(0) is the MySitesResult element read as a String, and it is returned without
        ' being parsed.
        Dim results() As Object = Me.Invoke("MySites", New Object() {Serial})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub MySitesAsync(ByVal Serial As String)
        ' The call is forwarded with Nothing, so a second pending call without a state object
        ' throws.
        Me.MySitesAsync(Serial, Nothing)
    End Sub

    Public Overloads Sub MySitesAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.MySitesOperationCompleted Is Nothing) Then
            Me.MySitesOperationCompleted = AddressOf Me.OnMySitesOperationCompleted
        End If
        ' The literal "MySites" has to match the blocking method's name for the background call to
        ' find its serialization rules.
        Me.InvokeAsync("MySites", New Object() {Serial}, Me.MySitesOperationCompleted, userState)
    End Sub

    Private Sub OnMySitesOperationCompleted(ByVal arg As Object)
        If (Not (Me.MySitesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MySitesCompleted(Me, New MySitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The request shape is again a single Serial string. Only the operation name ObservationSites
    ''' distinguishes it from Sites, MySites and AssetSites.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObservationSites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ObservationSites(ByVal Serial As String) As String
        Dim results() As Object = Me.Invoke("ObservationSites", New Object() {Serial})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub ObservationSitesAsync(ByVal Serial As String)
        ' Forwarding with Nothing makes this call share the proxy's null key with every other call
        ' that omits userState.
        Me.ObservationSitesAsync(Serial, Nothing)
    End Sub

    Public Overloads Sub ObservationSitesAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.ObservationSitesOperationCompleted Is Nothing) Then
            Me.ObservationSitesOperationCompleted = AddressOf Me.OnObservationSitesOperationCompleted
        End If
        ' The array holds just Serial, in the position the ObservationSites signature gives it.
        Me.InvokeAsync("ObservationSites", New Object() {Serial}, Me.ObservationSitesOperationCompleted, userState)
    End Sub

    Private Sub OnObservationSitesOperationCompleted(ByVal arg As Object)
        ' The handler has to be attached before the call completes, or the reply is discarded.
        If (Not (Me.ObservationSitesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObservationSitesCompleted(Me, New ObservationSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' AssetSites completes the set of Serial-only operations, and its request differs from the
    ''' other three only in its name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssetSites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function AssetSites(ByVal Serial As String) As String
        Dim results() As Object = Me.Invoke("AssetSites", New Object() {Serial})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub AssetSitesAsync(ByVal Serial As String)
        ' The call is forwarded with Nothing, so it is subject to the single null-key limit on
        ' this proxy.
        Me.AssetSitesAsync(Serial, Nothing)
    End Sub

    Public Overloads Sub AssetSitesAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.AssetSitesOperationCompleted Is Nothing) Then
            Me.AssetSitesOperationCompleted = AddressOf Me.OnAssetSitesOperationCompleted
        End If
        ' InvokeAsync serializes this array against the AssetSites signature, which it finds by
        ' this literal name.
        Me.InvokeAsync("AssetSites", New Object() {Serial}, Me.AssetSitesOperationCompleted, userState)
    End Sub

    Private Sub OnAssetSitesOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssetSitesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssetSitesCompleted(Me, New AssetSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sections takes one IDStructure string. Questions and Answer also carry an IDStructure
    ''' element as their first child, written from their own first argument.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Sections", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Sections(ByVal IDStructure As String) As String
        Dim results() As Object = Me.Invoke("Sections", New Object() {IDStructure})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub SectionsAsync(ByVal IDStructure As String)
        ' The call is forwarded with Nothing, which shares the null key with every other call that
        ' omits userState.
        Me.SectionsAsync(IDStructure, Nothing)
    End Sub

    Public Overloads Sub SectionsAsync(ByVal IDStructure As String, ByVal userState As Object)
        If (Me.SectionsOperationCompleted Is Nothing) Then
            Me.SectionsOperationCompleted = AddressOf Me.OnSectionsOperationCompleted
        End If
        ' The array order follows the Sections signature, which InvokeAsync reads by name.
        Me.InvokeAsync("Sections", New Object() {IDStructure}, Me.SectionsOperationCompleted, userState)
    End Sub

    Private Sub OnSectionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SectionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SectionsCompleted(Me, New SectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Questions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Questions(ByVal IDStructure As String, ByVal IDSection As String) As String
        ' The array holds IDStructure then IDSection. Both are strings, so the compiler cannot
        ' catch them being swapped.
        Dim results() As Object = Me.Invoke("Questions", New Object() {IDStructure, IDSection})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub QuestionsAsync(ByVal IDStructure As String, ByVal IDSection As String)
        ' The call is forwarded with Nothing, so only one such call without a state object can be
        ' pending on this proxy.
        Me.QuestionsAsync(IDStructure, IDSection, Nothing)
    End Sub

    Public Overloads Sub QuestionsAsync(ByVal IDStructure As String, ByVal IDSection As String, ByVal userState As Object)
        If (Me.QuestionsOperationCompleted Is Nothing) Then
            Me.QuestionsOperationCompleted = AddressOf Me.OnQuestionsOperationCompleted
        End If
        ' The array must stay identical in order to the one in Questions, because both are
        ' serialized against that method's signature.
        Me.InvokeAsync("Questions", New Object() {IDStructure, IDSection}, Me.QuestionsOperationCompleted, userState)
    End Sub

    Private Sub OnQuestionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.QuestionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent QuestionsCompleted(Me, New QuestionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Answer sends five strings: IDStructure, IDSection, IDAssess, Comment, MyGUID. Comment may
    ''' hold free text, and characters such as &lt; and &amp; are escaped by the serializer, so the
    ''' caller passes the text as it is.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Answer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Answer(ByVal IDStructure As String, ByVal IDSection As String, ByVal IDAssess As String, ByVal Comment As String, ByVal MyGUID As String) As String
        ' Five same-typed positions make misordering easy. Named arguments at the call site keep
        ' each value under its intended element, because Invoke reads only the position in this
        ' array.
        Dim results() As Object = Me.Invoke("Answer", New Object() {IDStructure, IDSection, IDAssess, Comment, MyGUID})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub AnswerAsync(ByVal IDStructure As String, ByVal IDSection As String, ByVal IDAssess As String, ByVal Comment As String, ByVal MyGUID As String)
        ' The call is forwarded with Nothing, so the shared null-key check of the base class
        ' applies.
        Me.AnswerAsync(IDStructure, IDSection, IDAssess, Comment, MyGUID, Nothing)
    End Sub

    Public Overloads Sub AnswerAsync(ByVal IDStructure As String, ByVal IDSection As String, ByVal IDAssess As String, ByVal Comment As String, ByVal MyGUID As String, ByVal userState As Object)
        If (Me.AnswerOperationCompleted Is Nothing) Then
            Me.AnswerOperationCompleted = AddressOf Me.OnAnswerOperationCompleted
        End If
        ' The order IDStructure, IDSection, IDAssess, Comment, MyGUID must match Answer exactly.
        Me.InvokeAsync("Answer", New Object() {IDStructure, IDSection, IDAssess, Comment, MyGUID}, Me.AnswerOperationCompleted, userState)
    End Sub

    Private Sub OnAnswerOperationCompleted(ByVal arg As Object)
        If (Not (Me.AnswerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AnswerCompleted(Me, New AnswerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Data is sent as base64 text inside the SOAP body, so the request carries about a third
    ''' more than the raw bytes. For example, a 3,000,000 byte photo becomes 4,000,000
    ''' characters before the envelope is added. Extension travels as its own string and is
    ''' never derived from Data here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveAnswerPhoto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function SaveAnswerPhoto(ByVal IDAnswer As Double, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String) As String
        ' IDAnswer travels as an xs:double. Whole numbers stay exact only up to 2^53
        ' (9,007,199,254,740,992); above that, neighbouring IDs can round to the same value.
        ' IDObservation and IDPerson follow the same rule.
        Dim results() As Object = Me.Invoke("SaveAnswerPhoto", New Object() {IDAnswer, Data, Extension})
        ' The blocking Invoke has written the whole Data array into the request by the time this
        ' line runs, so the caller may reuse or change the array afterwards.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' The XmlElementAttribute on the blocking SaveAnswerPhoto also governs this call.
    ''' InvokeAsync looks the operation up by the name "SaveAnswerPhoto" and serializes with
    ''' that method's signature, so the plain Data parameter here still goes out as base64.
    ''' </summary>
    Public Overloads Sub SaveAnswerPhotoAsync(ByVal IDAnswer As Double, ByVal Data() As Byte, ByVal Extension As String)
        ' The call is forwarded with Nothing. A large upload keeps that shared key in use for as
        ' long as its transfer takes, blocking any other call on this proxy that omits userState.
        Me.SaveAnswerPhotoAsync(IDAnswer, Data, Extension, Nothing)
    End Sub

    ''' <summary>
    ''' Unlike the blocking call, the background path writes Data into the request only after this
    ''' method returns, once the request stream is available. Changing the array before
    ''' SaveAnswerPhotoCompleted fires can therefore alter what is sent.
    ''' </summary>
    Public Overloads Sub SaveAnswerPhotoAsync(ByVal IDAnswer As Double, ByVal Data() As Byte, ByVal Extension As String, ByVal userState As Object)
        If (Me.SaveAnswerPhotoOperationCompleted Is Nothing) Then
            Me.SaveAnswerPhotoOperationCompleted = AddressOf Me.OnSaveAnswerPhotoOperationCompleted
        End If
        ' The array order IDAnswer, Data, Extension must match SaveAnswerPhoto, whose signature
        ' and base64 attribute drive serialization.
        Me.InvokeAsync("SaveAnswerPhoto", New Object() {IDAnswer, Data, Extension}, Me.SaveAnswerPhotoOperationCompleted, userState)
    End Sub

    Private Sub OnSaveAnswerPhotoOperationCompleted(ByVal arg As Object)
        ' Without a SaveAnswerPhotoCompleted handler, a failed upload is discarded as silently as
        ' a successful one.
        If (Not (Me.SaveAnswerPhotoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveAnswerPhotoCompleted(Me, New SaveAnswerPhotoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' SaveObservationPhoto mirrors SaveAnswerPhoto, with IDObservation in first place. The same
    ''' base64 growth applies: a 1,000,001 byte file becomes 1,333,336 characters, four for each
    ''' started group of three bytes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveObservationPhoto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function SaveObservationPhoto(ByVal IDObservation As Double, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Extension As String) As String
        Dim results() As Object = Me.Invoke("SaveObservationPhoto", New Object() {IDObservation, Data, Extension})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub SaveObservationPhotoAsync(ByVal IDObservation As Double, ByVal Data() As Byte, ByVal Extension As String)
        ' The call is forwarded with Nothing, so the null-key limit of the base class applies to
        ' this upload too.
        Me.SaveObservationPhotoAsync(IDObservation, Data, Extension, Nothing)
    End Sub

    Public Overloads Sub SaveObservationPhotoAsync(ByVal IDObservation As Double, ByVal Data() As Byte, ByVal Extension As String, ByVal userState As Object)
        If (Me.SaveObservationPhotoOperationCompleted Is Nothing) Then
            Me.SaveObservationPhotoOperationCompleted = AddressOf Me.OnSaveObservationPhotoOperationCompleted
        End If
        ' Like SaveAnswerPhotoAsync, this call is serialized with the blocking
        ' SaveObservationPhoto signature, which is found through this literal, so Data still goes
        ' out as base64.
        Me.InvokeAsync("SaveObservationPhoto", New Object() {IDObservation, Data, Extension}, Me.SaveObservationPhotoOperationCompleted, userState)
    End Sub

    Private Sub OnSaveObservationPhotoOperationCompleted(ByVal arg As Object)
        ' The handler must be attached before the upload completes, or its outcome is lost.
        If (Not (Me.SaveObservationPhotoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveObservationPhotoCompleted(Me, New SaveObservationPhotoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' IDPerson is a Double, and a Long converts to it implicitly in Visual Basic. So
    ''' 9,007,199,254,740,993 passed as a Long arrives as 9,007,199,254,740,992, with no warning at
    ''' compile time or at run time.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateEnrollmentFolder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function CreateEnrollmentFolder(ByVal IDPerson As Double) As String
        ' The single Double is written as xs:double text inside the CreateEnrollmentFolder request
        ' element.
        Dim results() As Object = Me.Invoke("CreateEnrollmentFolder", New Object() {IDPerson})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub CreateEnrollmentFolderAsync(ByVal IDPerson As Double)
        ' The call is forwarded with Nothing, which shares the null key with every other call that
        ' omits userState.
        Me.CreateEnrollmentFolderAsync(IDPerson, Nothing)
    End Sub

    Public Overloads Sub CreateEnrollmentFolderAsync(ByVal IDPerson As Double, ByVal userState As Object)
        If (Me.CreateEnrollmentFolderOperationCompleted Is Nothing) Then
            Me.CreateEnrollmentFolderOperationCompleted = AddressOf Me.OnCreateEnrollmentFolderOperationCompleted
        End If
        ' The one-element array must match the CreateEnrollmentFolder signature, which is read by
        ' this name.
        Me.InvokeAsync("CreateEnrollmentFolder", New Object() {IDPerson}, Me.CreateEnrollmentFolderOperationCompleted, userState)
    End Sub

    Private Sub OnCreateEnrollmentFolderOperationCompleted(ByVal arg As Object)
        ' Without a CreateEnrollmentFolderCompleted handler, the result of a finished call is
        ' discarded.
        If (Not (Me.CreateEnrollmentFolderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateEnrollmentFolderCompleted(Me, New CreateEnrollmentFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Eleven same-typed parameters are easy to misorder in a positional call. Named arguments such
    ''' as Username:=value keep each value under its intended element, because Invoke binds only by
    ''' position in the array below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ManageAsset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ManageAsset(ByVal Site As String, ByVal Asset As String, ByVal Ref As String, ByVal Link As String, ByVal Legacy As String, ByVal Username As String, ByVal Password As String, ByVal Brand As String, ByVal Model As String, ByVal AssetClass As String, ByVal Area As String) As String
        ' All eleven strings go out in exactly this order. Password is serialized as an
        ' ordinary element like the rest, protected only by whatever transport the proxy's Url
        ' uses.
        Dim results() As Object = Me.Invoke("ManageAsset", New Object() {Site, Asset, Ref, Link, Legacy, Username, Password, Brand, Model, AssetClass, Area})
        ' The calling thread waits for the full round trip here. If no response arrives within the
        ' Timeout property inherited from the base class, Invoke throws a WebException and this
        ' line is not reached.
        Return CType(results(0), String)
    End Function

End Class
