' Calls a remote SOAP web service over HTTP, covering recipes, ingredients, instructions, task
' registration and finishing, observations, file and photo uploads, positions, monitoring and site
' lookups; every operation returns a single string. Each synchronous method blocks on the base
' class's Invoke, and its two asynchronous overloads start the call without blocking. The short
' asynchronous overload passes Nothing as userState to the long one. The long one caches a
' completion callback in a per-operation field and calls InvokeAsync. That callback repackages the
' base class's completion data into operation-specific event arguments and raises the matching
' Completed event.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRecipe", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRecipe(ByVal Serial As String, ByVal IDTask As String) As String
        ' Invoke finds the method by the name given here, so the string must stay equal to this
        ' method's name. It then serializes the array by position into the parameters of that
        ' method and blocks until the reply arrives. With the wrapped style, GetRecipe("A1", "7")
        ' sends a GetRecipe element holding a Serial child with A1 and an IDTask child with 7.
        ' Renaming a parameter therefore changes the element name on the wire. A SOAP fault is
        ' thrown from here as a SoapException, and a transport failure as a WebException.
        Dim results() As Object = Me.Invoke("GetRecipe", New Object() {Serial, IDTask})
        ' The returned array holds the operation's return value first, followed by any ByRef
        ' values. These operations have none, so only index 0 is read. If the response carried no
        ' value, the element is Nothing and CType passes Nothing through.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRecipeAsync(ByVal Serial As String, ByVal IDTask As String)
        ' With Nothing as userState, a GetRecipeCompleted handler cannot tell this call from other
        ' GetRecipe calls started the same way. Use the three-argument overload when several calls
        ' may overlap.
        Me.GetRecipeAsync(Serial, IDTask, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRecipeAsync(ByVal Serial As String, ByVal IDTask As String, ByVal userState As Object)
        ' The callback delegate is built on the first asynchronous call and kept in the field, so
        ' later calls reuse one SendOrPostCallback instead of allocating a new one each time.
        If (Me.GetRecipeOperationCompleted Is Nothing) Then
            Me.GetRecipeOperationCompleted = AddressOf Me.OnGetRecipeOperationCompleted
        End If
        ' InvokeAsync returns at once and serializes by the name "GetRecipe", just as the
        ' synchronous call does. When the reply or an error arrives, it runs the cached callback
        ' through the asynchronous operation captured at this point. In a Windows Forms or WPF
        ' application, that means the callback runs on the thread that started the call.
        Me.InvokeAsync("GetRecipe", New Object() {Serial, IDTask}, Me.GetRecipeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives whatever InvokeAsync hands to the callback and turns it into
    ''' GetRecipeCompletedEventArgs, carrying the result array, error, cancellation flag and
    ''' caller's userState.
    ''' </summary>
    Private Sub OnGetRecipeOperationCompleted(ByVal arg As Object)
        ' GetRecipeCompletedEvent is the delegate behind the GetRecipeCompleted event. Testing it
        ' first avoids building event arguments when no handler is attached; in that case the
        ' reply is discarded.
        If (Not (Me.GetRecipeCompletedEvent) Is Nothing) Then
            ' The base class passes InvokeCompletedEventArgs to this callback, which is why the
            ' cast from Object is expected to succeed.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When the call failed, Error is set; when it was cancelled, Cancelled is true.
            ' Handlers should look at both before using the result.
            RaiseEvent GetRecipeCompleted(Me, New GetRecipeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListObservations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ListObservations(ByVal IDTask As String) As String
        ' Only the task identifier is sent, so the one-element array maps to the single IDTask
        ' child of the wrapped ListObservations request.
        Dim results() As Object = Me.Invoke("ListObservations", New Object() {IDTask})
        ' The string reply is returned as sent, without any parsing here.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ListObservationsAsync(ByVal IDTask As String)
        ' Passes Nothing as userState, so overlapping ListObservations calls started this way
        ' cannot be told apart in the event.
        Me.ListObservationsAsync(IDTask, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ListObservationsAsync(ByVal IDTask As String, ByVal userState As Object)
        ' The callback is created and cached on the first call, as for the other operations.
        If (Me.ListObservationsOperationCompleted Is Nothing) Then
            Me.ListObservationsOperationCompleted = AddressOf Me.OnListObservationsOperationCompleted
        End If
        ' The reply reaches the caller only through ListObservationsCompleted; this call itself
        ' returns nothing.
        Me.InvokeAsync("ListObservations", New Object() {IDTask}, Me.ListObservationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after the ListObservations request finishes, fails or is cancelled.
    ''' </summary>
    Private Sub OnListObservationsOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the result is discarded.
        If (Not (Me.ListObservationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the typed
            ' arguments.
            RaiseEvent ListObservationsCompleted(Me, New ListObservationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetIngredients", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetIngredients(ByVal Serial As String, ByVal IDRecipe As String) As String
        ' GetIngredients and GetInstructions send the same two arguments, Serial and IDRecipe.
        ' Only the operation name given here differs, and that name selects both the SOAP action
        ' and the wrapper element.
        Dim results() As Object = Me.Invoke("GetIngredients", New Object() {Serial, IDRecipe})
        ' Index 0 is the operation's string return value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetIngredientsAsync(ByVal Serial As String, ByVal IDRecipe As String)
        ' Forwards with Nothing as userState.
        Me.GetIngredientsAsync(Serial, IDRecipe, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetIngredientsAsync(ByVal Serial As String, ByVal IDRecipe As String, ByVal userState As Object)
        ' Lazily creates and reuses the completion delegate for GetIngredients.
        If (Me.GetIngredientsOperationCompleted Is Nothing) Then
            Me.GetIngredientsOperationCompleted = AddressOf Me.OnGetIngredientsOperationCompleted
        End If
        ' The argument order must match the synchronous method's parameters, Serial then IDRecipe,
        ' because values are matched by position.
        Me.InvokeAsync("GetIngredients", New Object() {Serial, IDRecipe}, Me.GetIngredientsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once the GetIngredients call completes in any way.
    ''' </summary>
    Private Sub OnGetIngredientsOperationCompleted(ByVal arg As Object)
        ' Builds event arguments only when a handler is attached.
        If (Not (Me.GetIngredientsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error before reading the result.
            RaiseEvent GetIngredientsCompleted(Me, New GetIngredientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInstructions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetInstructions(ByVal Serial As String, ByVal IDRecipe As String) As String
        ' Same arguments as GetIngredients, but the name "GetInstructions" routes the request to a
        ' different server operation.
        Dim results() As Object = Me.Invoke("GetInstructions", New Object() {Serial, IDRecipe})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetInstructionsAsync(ByVal Serial As String, ByVal IDRecipe As String)
        ' Forwards with Nothing as userState.
        Me.GetInstructionsAsync(Serial, IDRecipe, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetInstructionsAsync(ByVal Serial As String, ByVal IDRecipe As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.GetInstructionsOperationCompleted Is Nothing) Then
            Me.GetInstructionsOperationCompleted = AddressOf Me.OnGetInstructionsOperationCompleted
        End If
        ' Starts the request and returns at once; the reply comes through
        ' GetInstructionsCompleted.
        Me.InvokeAsync("GetInstructions", New Object() {Serial, IDRecipe}, Me.GetInstructionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Repackages completion data for GetInstructionsCompleted.
    ''' </summary>
    Private Sub OnGetInstructionsOperationCompleted(ByVal arg As Object)
        ' Skips work when nothing is listening.
        If (Not (Me.GetInstructionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetInstructionsCompleted(Me, New GetInstructionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DigitisePhoto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DigitisePhoto(ByVal MyGUID As String, ByVal IDDocument As Double, ByVal Extension As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal IsLinkFile As Boolean) As String
        ' IDDocument is a Double, so it goes out as xs:double in invariant format; for example, 42
        ' is sent as "42". Data is base64 encoded as its attribute requires, with every three
        ' bytes becoming four characters, so a 3,000,000-byte photo adds about 4,000,000
        ' characters to the request body. IsLinkFile is sent as "true" or "false".
        Dim results() As Object = Me.Invoke("DigitisePhoto", New Object() {MyGUID, IDDocument, Extension, Data, IsLinkFile})
        ' The reply is a single string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DigitisePhotoAsync(ByVal MyGUID As String, ByVal IDDocument As Double, ByVal Extension As String, ByVal Data() As Byte, ByVal IsLinkFile As Boolean)
        ' Forwards with Nothing as userState.
        Me.DigitisePhotoAsync(MyGUID, IDDocument, Extension, Data, IsLinkFile, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DigitisePhotoAsync(ByVal MyGUID As String, ByVal IDDocument As Double, ByVal Extension As String, ByVal Data() As Byte, ByVal IsLinkFile As Boolean, ByVal userState As Object)
        ' The delegate is cached after the first call.
        If (Me.DigitisePhotoOperationCompleted Is Nothing) Then
            Me.DigitisePhotoOperationCompleted = AddressOf Me.OnDigitisePhotoOperationCompleted
        End If
        ' This overload's Data parameter has no base64 attribute. However, InvokeAsync serializes
        ' by the name "DigitisePhoto", using the synchronous method's metadata, so the bytes are
        ' still base64 encoded.
        Me.InvokeAsync("DigitisePhoto", New Object() {MyGUID, IDDocument, Extension, Data, IsLinkFile}, Me.DigitisePhotoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after the upload request completes, fails or is cancelled.
    ''' </summary>
    Private Sub OnDigitisePhotoOperationCompleted(ByVal arg As Object)
        If (Not (Me.DigitisePhotoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is handed back unchanged so the caller can match this completion to the
            ' upload it started.
            RaiseEvent DigitisePhotoCompleted(Me, New DigitisePhotoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DigitiseFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DigitiseFile(ByVal MyGUID As String, ByVal IDDocument As Double, ByVal Extension As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal IsLinkFile As Boolean) As String
        ' Same parameters and encoding as DigitisePhoto; only the operation name sent to the
        ' service differs.
        Dim results() As Object = Me.Invoke("DigitiseFile", New Object() {MyGUID, IDDocument, Extension, Data, IsLinkFile})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DigitiseFileAsync(ByVal MyGUID As String, ByVal IDDocument As Double, ByVal Extension As String, ByVal Data() As Byte, ByVal IsLinkFile As Boolean)
        ' Forwards with Nothing as userState.
        Me.DigitiseFileAsync(MyGUID, IDDocument, Extension, Data, IsLinkFile, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DigitiseFileAsync(ByVal MyGUID As String, ByVal IDDocument As Double, ByVal Extension As String, ByVal Data() As Byte, ByVal IsLinkFile As Boolean, ByVal userState As Object)
        ' Creates the callback once and reuses it.
        If (Me.DigitiseFileOperationCompleted Is Nothing) Then
            Me.DigitiseFileOperationCompleted = AddressOf Me.OnDigitiseFileOperationCompleted
        End If
        ' Serialization follows the synchronous DigitiseFile method's metadata, including base64
        ' for Data.
        Me.InvokeAsync("DigitiseFile", New Object() {MyGUID, IDDocument, Extension, Data, IsLinkFile}, Me.DigitiseFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base class completion into DigitiseFileCompletedEventArgs.
    ''' </summary>
    Private Sub OnDigitiseFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.DigitiseFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Error property holds any SoapException or WebException raised while the upload
            ' was in progress.
            RaiseEvent DigitiseFileCompleted(Me, New DigitiseFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveObservation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveObservation(ByVal IDPerson As String, ByVal IDTask As String, ByVal IDSection As String, ByVal Observe As String, ByVal Correction As String, ByVal MyGUID As String) As String
        ' All six values are strings matched by position. If Observe and Correction were swapped
        ' in this array, each text would be sent under the other's element name, and nothing here
        ' would catch it.
        Dim results() As Object = Me.Invoke("SaveObservation", New Object() {IDPerson, IDTask, IDSection, Observe, Correction, MyGUID})
        ' The server's string reply is returned unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SaveObservationAsync(ByVal IDPerson As String, ByVal IDTask As String, ByVal IDSection As String, ByVal Observe As String, ByVal Correction As String, ByVal MyGUID As String)
        ' Forwards with Nothing as userState.
        Me.SaveObservationAsync(IDPerson, IDTask, IDSection, Observe, Correction, MyGUID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SaveObservationAsync(ByVal IDPerson As String, ByVal IDTask As String, ByVal IDSection As String, ByVal Observe As String, ByVal Correction As String, ByVal MyGUID As String, ByVal userState As Object)
        ' Lazily caches the completion delegate.
        If (Me.SaveObservationOperationCompleted Is Nothing) Then
            Me.SaveObservationOperationCompleted = AddressOf Me.OnSaveObservationOperationCompleted
        End If
        ' The array must keep the same six-value order as the synchronous call.
        Me.InvokeAsync("SaveObservation", New Object() {IDPerson, IDTask, IDSection, Observe, Correction, MyGUID}, Me.SaveObservationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SaveObservationCompleted once the call ends.
    ''' </summary>
    Private Sub OnSaveObservationOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveObservationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error and Cancelled before reading the result.
            RaiseEvent SaveObservationCompleted(Me, New SaveObservationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObservationPhoto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObservationPhoto(ByVal MyGUID As String, ByVal Photo As String) As String
        ' Photo is a String, not a byte array, so it travels as ordinary element text with XML
        ' special characters escaped. This differs from the base64Binary Data sent by
        ' DigitisePhoto.
        Dim results() As Object = Me.Invoke("ObservationPhoto", New Object() {MyGUID, Photo})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ObservationPhotoAsync(ByVal MyGUID As String, ByVal Photo As String)
        ' Forwards with Nothing as userState.
        Me.ObservationPhotoAsync(MyGUID, Photo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ObservationPhotoAsync(ByVal MyGUID As String, ByVal Photo As String, ByVal userState As Object)
        ' Caches the callback on first use.
        If (Me.ObservationPhotoOperationCompleted Is Nothing) Then
            Me.ObservationPhotoOperationCompleted = AddressOf Me.OnObservationPhotoOperationCompleted
        End If
        ' Returns at once; the reply arrives through ObservationPhotoCompleted.
        Me.InvokeAsync("ObservationPhoto", New Object() {MyGUID, Photo}, Me.ObservationPhotoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after the ObservationPhoto request completes.
    ''' </summary>
    Private Sub OnObservationPhotoOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObservationPhotoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the base class's completion data into the typed arguments.
            RaiseEvent ObservationPhotoCompleted(Me, New ObservationPhotoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterTask", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RegisterTask(ByVal IDPerson As String, ByVal Store As String, ByVal TaskType As String) As String
        ' Three strings sent in order: person, store, task type.
        Dim results() As Object = Me.Invoke("RegisterTask", New Object() {IDPerson, Store, TaskType})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RegisterTaskAsync(ByVal IDPerson As String, ByVal Store As String, ByVal TaskType As String)
        ' Forwards with Nothing as userState.
        Me.RegisterTaskAsync(IDPerson, Store, TaskType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RegisterTaskAsync(ByVal IDPerson As String, ByVal Store As String, ByVal TaskType As String, ByVal userState As Object)
        ' Caches the callback delegate.
        If (Me.RegisterTaskOperationCompleted Is Nothing) Then
            Me.RegisterTaskOperationCompleted = AddressOf Me.OnRegisterTaskOperationCompleted
        End If
        ' Starts RegisterTask without blocking.
        Me.InvokeAsync("RegisterTask", New Object() {IDPerson, Store, TaskType}, Me.RegisterTaskOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises RegisterTaskCompleted after the call ends.
    ''' </summary>
    Private Sub OnRegisterTaskOperationCompleted(ByVal arg As Object)
        If (Not (Me.RegisterTaskCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the caller's userState back to match the completion to its request.
            RaiseEvent RegisterTaskCompleted(Me, New RegisterTaskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FinishTaskEx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FinishTaskEx(ByVal IDTask As String, ByVal Manager As String, ByVal StartOdo As String, ByVal EndOdo As String) As String
        ' FinishTaskEx, FinishTask and TaskAdministration take the same four strings in the same
        ' order. Only the operation name passed to Invoke decides which server operation runs, so
        ' copying one of these methods without changing the string would call the wrong one.
        Dim results() As Object = Me.Invoke("FinishTaskEx", New Object() {IDTask, Manager, StartOdo, EndOdo})
        ' Returns the reply string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FinishTaskExAsync(ByVal IDTask As String, ByVal Manager As String, ByVal StartOdo As String, ByVal EndOdo As String)
        ' Forwards with Nothing as userState.
        Me.FinishTaskExAsync(IDTask, Manager, StartOdo, EndOdo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FinishTaskExAsync(ByVal IDTask As String, ByVal Manager As String, ByVal StartOdo As String, ByVal EndOdo As String, ByVal userState As Object)
        ' Caches the delegate on first use.
        If (Me.FinishTaskExOperationCompleted Is Nothing) Then
            Me.FinishTaskExOperationCompleted = AddressOf Me.OnFinishTaskExOperationCompleted
        End If
        ' The string "FinishTaskEx" must match the synchronous method's name for serialization to
        ' find its metadata.
        Me.InvokeAsync("FinishTaskEx", New Object() {IDTask, Manager, StartOdo, EndOdo}, Me.FinishTaskExOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when FinishTaskEx completes.
    ''' </summary>
    Private Sub OnFinishTaskExOperationCompleted(ByVal arg As Object)
        If (Not (Me.FinishTaskExCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with the result, error, cancellation flag and userState.
            RaiseEvent FinishTaskExCompleted(Me, New FinishTaskExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FinishTask", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FinishTask(ByVal IDTask As String, ByVal Manager As String, ByVal StartOdo As String, ByVal EndOdo As String) As String
        ' Same arguments as FinishTaskEx, sent to the FinishTask operation instead.
        Dim results() As Object = Me.Invoke("FinishTask", New Object() {IDTask, Manager, StartOdo, EndOdo})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FinishTaskAsync(ByVal IDTask As String, ByVal Manager As String, ByVal StartOdo As String, ByVal EndOdo As String)
        ' Forwards with Nothing as userState.
        Me.FinishTaskAsync(IDTask, Manager, StartOdo, EndOdo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FinishTaskAsync(ByVal IDTask As String, ByVal Manager As String, ByVal StartOdo As String, ByVal EndOdo As String, ByVal userState As Object)
        ' Caches the callback delegate.
        If (Me.FinishTaskOperationCompleted Is Nothing) Then
            Me.FinishTaskOperationCompleted = AddressOf Me.OnFinishTaskOperationCompleted
        End If
        ' Starts FinishTask without blocking.
        Me.InvokeAsync("FinishTask", New Object() {IDTask, Manager, StartOdo, EndOdo}, Me.FinishTaskOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises FinishTaskCompleted after the call ends.
    ''' </summary>
    Private Sub OnFinishTaskOperationCompleted(ByVal arg As Object)
        If (Not (Me.FinishTaskCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FinishTaskCompleted(Me, New FinishTaskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TaskAdministration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function TaskAdministration(ByVal IDTask As String, ByVal Manager As String, ByVal StartOdo As String, ByVal EndOdo As String) As String
        ' Same four arguments again; the name "TaskAdministration" selects a third server
        ' operation.
        Dim results() As Object = Me.Invoke("TaskAdministration", New Object() {IDTask, Manager, StartOdo, EndOdo})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub TaskAdministrationAsync(ByVal IDTask As String, ByVal Manager As String, ByVal StartOdo As String, ByVal EndOdo As String)
        ' Forwards with Nothing as userState.
        Me.TaskAdministrationAsync(IDTask, Manager, StartOdo, EndOdo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TaskAdministrationAsync(ByVal IDTask As String, ByVal Manager As String, ByVal StartOdo As String, ByVal EndOdo As String, ByVal userState As Object)
        ' Caches the callback on first use.
        If (Me.TaskAdministrationOperationCompleted Is Nothing) Then
            Me.TaskAdministrationOperationCompleted = AddressOf Me.OnTaskAdministrationOperationCompleted
        End If
        ' Returns immediately; the reply arrives through TaskAdministrationCompleted.
        Me.InvokeAsync("TaskAdministration", New Object() {IDTask, Manager, StartOdo, EndOdo}, Me.TaskAdministrationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Repackages the completion data for TaskAdministrationCompleted.
    ''' </summary>
    Private Sub OnTaskAdministrationOperationCompleted(ByVal arg As Object)
        If (Not (Me.TaskAdministrationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TaskAdministrationCompleted(Me, New TaskAdministrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Cell", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Cell(ByVal Serial As String, ByVal PhoneNumber As String) As String
        ' Sends the serial and phone number as two string elements of the wrapped Cell request.
        Dim results() As Object = Me.Invoke("Cell", New Object() {Serial, PhoneNumber})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CellAsync(ByVal Serial As String, ByVal PhoneNumber As String)
        ' Forwards with Nothing as userState.
        Me.CellAsync(Serial, PhoneNumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CellAsync(ByVal Serial As String, ByVal PhoneNumber As String, ByVal userState As Object)
        ' Caches the delegate.
        If (Me.CellOperationCompleted Is Nothing) Then
            Me.CellOperationCompleted = AddressOf Me.OnCellOperationCompleted
        End If
        ' Starts the Cell request without blocking.
        Me.InvokeAsync("Cell", New Object() {Serial, PhoneNumber}, Me.CellOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CellCompleted once the request ends.
    ''' </summary>
    Private Sub OnCellOperationCompleted(ByVal arg As Object)
        If (Not (Me.CellCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CellCompleted(Me, New CellCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Position", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Position(ByVal Serial As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Speed As Double) As String
        ' Longitude, Latitude and Speed are Doubles written in invariant format. For example, a
        ' longitude of -3.5 is sent as "-3.5" even on a machine whose culture writes "-3,5", so
        ' the locale does not change the request.
        Dim results() As Object = Me.Invoke("Position", New Object() {Serial, Longitude, Latitude, Speed})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PositionAsync(ByVal Serial As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Speed As Double)
        ' Forwards with Nothing as userState. Frequent position reports sent this way all share
        ' the same userState, so their completions can only be told apart by their results.
        Me.PositionAsync(Serial, Longitude, Latitude, Speed, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PositionAsync(ByVal Serial As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Speed As Double, ByVal userState As Object)
        ' Caches the delegate so repeated position reports do not allocate a new callback each
        ' time.
        If (Me.PositionOperationCompleted Is Nothing) Then
            Me.PositionOperationCompleted = AddressOf Me.OnPositionOperationCompleted
        End If
        ' The coordinates must stay in the order Longitude, Latitude, Speed, because values are
        ' matched by position.
        Me.InvokeAsync("Position", New Object() {Serial, Longitude, Latitude, Speed}, Me.PositionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises PositionCompleted when a report finishes.
    ''' </summary>
    Private Sub OnPositionOperationCompleted(ByVal arg As Object)
        If (Not (Me.PositionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PositionCompleted(Me, New PositionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssetPosition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssetPosition(ByVal Serial As String, ByVal MyDevice As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Speed As Double) As String
        ' MyDevice sits between Serial and the coordinates here, unlike Position, so the array
        ' must follow this five-value order.
        Dim results() As Object = Me.Invoke("AssetPosition", New Object() {Serial, MyDevice, Longitude, Latitude, Speed})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AssetPositionAsync(ByVal Serial As String, ByVal MyDevice As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Speed As Double)
        ' Forwards with Nothing as userState.
        Me.AssetPositionAsync(Serial, MyDevice, Longitude, Latitude, Speed, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssetPositionAsync(ByVal Serial As String, ByVal MyDevice As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Speed As Double, ByVal userState As Object)
        ' Caches the delegate on first use.
        If (Me.AssetPositionOperationCompleted Is Nothing) Then
            Me.AssetPositionOperationCompleted = AddressOf Me.OnAssetPositionOperationCompleted
        End If
        ' Starts AssetPosition without blocking.
        Me.InvokeAsync("AssetPosition", New Object() {Serial, MyDevice, Longitude, Latitude, Speed}, Me.AssetPositionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises AssetPositionCompleted after the call ends.
    ''' </summary>
    Private Sub OnAssetPositionOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssetPositionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssetPositionCompleted(Me, New AssetPositionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetMonitor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetMonitor(ByVal MySynapse As String, ByVal Serial As String, ByVal MyDevice As String, ByVal State As String) As String
        ' Sends four strings in order: MySynapse, Serial, MyDevice and State.
        Dim results() As Object = Me.Invoke("SetMonitor", New Object() {MySynapse, Serial, MyDevice, State})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetMonitorAsync(ByVal MySynapse As String, ByVal Serial As String, ByVal MyDevice As String, ByVal State As String)
        ' Forwards with Nothing as userState.
        Me.SetMonitorAsync(MySynapse, Serial, MyDevice, State, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetMonitorAsync(ByVal MySynapse As String, ByVal Serial As String, ByVal MyDevice As String, ByVal State As String, ByVal userState As Object)
        ' Caches the callback delegate.
        If (Me.SetMonitorOperationCompleted Is Nothing) Then
            Me.SetMonitorOperationCompleted = AddressOf Me.OnSetMonitorOperationCompleted
        End If
        ' Returns immediately; the outcome arrives through SetMonitorCompleted.
        Me.InvokeAsync("SetMonitor", New Object() {MySynapse, Serial, MyDevice, State}, Me.SetMonitorOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Repackages the completion data for SetMonitorCompleted.
    ''' </summary>
    Private Sub OnSetMonitorOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetMonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetMonitorCompleted(Me, New SetMonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuickSite", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function QuickSite(ByVal Serial As String) As String
        ' Takes only the serial; the one-element array maps to the single Serial child of the
        ' QuickSite request.
        Dim results() As Object = Me.Invoke("QuickSite", New Object() {Serial})
        ' Returns the reply string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub QuickSiteAsync(ByVal Serial As String)
        ' Forwards with Nothing as userState.
        Me.QuickSiteAsync(Serial, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub QuickSiteAsync(ByVal Serial As String, ByVal userState As Object)
        ' Creates and caches the completion delegate on first use, as for the other operations.
        If (Me.QuickSiteOperationCompleted Is Nothing) Then
            Me.QuickSiteOperationCompleted = AddressOf Me.OnQuickSiteOperationCompleted
        End If
        ' Starts the request and returns; the result reaches callers only through the cached
        ' callback.
        Me.InvokeAsync("QuickSite", New Object() {Serial}, Me.QuickSiteOperationCompleted, userState)
    End Sub
    
End Class
