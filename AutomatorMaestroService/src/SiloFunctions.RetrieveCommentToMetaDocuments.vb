' Client-side proxy calls for a SOAP web service. Each remote operation that has a blocking method
' here sends its arguments with Invoke and casts the first returned value. The asynchronous
' overloads start the same operation with InvokeAsync, and control then runs from the private
' On...OperationCompleted callback to the public ...Completed event, so results, faults and
' cancellation reach callers through event arguments rather than return values or exceptions. Each
' operation keeps its own callback delegate field, created on first asynchronous use and reused
' after that. The operation name string passed to InvokeAsync must match an attributed method of
' this class, because that is how the asynchronous calls find the message layout they share with
' the blocking ones.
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
    ''' Passes Nothing as userState, so a handler of SaveCommentCompleted cannot tell this call
    ''' apart from other calls started through this overload.
    ''' </summary>
    Public Overloads Sub SaveCommentAsync(ByVal IDIssue As String, ByVal Entry As String)
        Me.SaveCommentAsync(IDIssue, Entry, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once. The outcome arrives later through the SaveCommentCompleted event, carrying
    ''' the userState given here so that overlapping calls can be matched to their results.
    ''' </summary>
    Public Overloads Sub SaveCommentAsync(ByVal IDIssue As String, ByVal Entry As String, ByVal userState As Object)
        ' Creates the callback delegate on first use and caches it in the field, so later calls
        ' reuse one delegate instead of allocating a new one each time.
        If (Me.SaveCommentOperationCompleted Is Nothing) Then
            Me.SaveCommentOperationCompleted = AddressOf Me.OnSaveCommentOperationCompleted
        End If
        ' "SaveComment" must match the name of a method on this class that carries the SOAP method
        ' attribute, because InvokeAsync takes the request and response layout from that method.
        ' The array must list the arguments in that method's parameter order.
        Me.InvokeAsync("SaveComment", New Object() {IDIssue, Entry}, Me.SaveCommentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The protocol base class calls this when the call finishes, whether it succeeded, faulted or
    ''' was cancelled. The arg value is the InvokeCompletedEventArgs it produced.
    ''' </summary>
    Private Sub OnSaveCommentOperationCompleted(ByVal arg As Object)
        ' SaveCommentCompletedEvent is the hidden backing delegate of the SaveCommentCompleted
        ' event. It is Nothing while no handler is attached, and in that case no event args object
        ' is built at all.
        If (Not (Me.SaveCommentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Faults are not thrown here. They travel in invokeArgs.Error, so a handler should
            ' check Error and Cancelled before it reads Results.
            RaiseEvent SaveCommentCompleted(Me, New SaveCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal wrapped style: the request body is one element named after the operation in
    ''' the given namespace, holding one child element per parameter, named after the VB parameter.
    ''' No SOAP encoding type attributes are written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RetrieveComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RetrieveComment(ByVal IDIssue As String) As String
        ' Blocks the calling thread until the response is read. The returned array holds the
        ' decoded return value at index 0, and a SOAP fault or transport failure surfaces here as
        ' an exception.
        Dim results() As Object = Me.Invoke("RetrieveComment", New Object() {IDIssue})
        ' A missing or nil return value comes back as Nothing and stays Nothing through CType, so
        ' callers must allow for a null string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Same as the overload below with no userState.
    ''' </summary>
    Public Overloads Sub RetrieveCommentAsync(ByVal IDIssue As String)
        Me.RetrieveCommentAsync(IDIssue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same pattern as every other asynchronous overload in this class: cache the callback
    ''' delegate, then start InvokeAsync with the operation name shared with the blocking method.
    ''' </summary>
    Public Overloads Sub RetrieveCommentAsync(ByVal IDIssue As String, ByVal userState As Object)
        If (Me.RetrieveCommentOperationCompleted Is Nothing) Then
            Me.RetrieveCommentOperationCompleted = AddressOf Me.OnRetrieveCommentOperationCompleted
        End If
        ' The single IDIssue value becomes the only child element of the RetrieveComment request.
        Me.InvokeAsync("RetrieveComment", New Object() {IDIssue}, Me.RetrieveCommentOperationCompleted, userState)
    End Sub
    
    Private Sub OnRetrieveCommentOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before casting, so the cast and the allocation only happen when
        ' someone is listening.
        If (Not (Me.RetrieveCommentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the whole Results array on, together with the error, the cancellation flag
            ' and the caller's state.
            RaiseEvent RetrieveCommentCompleted(Me, New RetrieveCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal layout as the other operations. Only the action and element names
    ''' differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PartStokSelections", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PartStokSelections(ByVal QRCode As String) As String
        ' The QR code text is sent unchanged as the single parameter. Any decoding or lookup of it
        ' happens on the server side of the call.
        Dim results() As Object = Me.Invoke("PartStokSelections", New Object() {QRCode})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts PartStokSelections without a userState.
    ''' </summary>
    Public Overloads Sub PartStokSelectionsAsync(ByVal QRCode As String)
        Me.PartStokSelectionsAsync(QRCode, Nothing)
    End Sub
    
    ''' <summary>
    ''' Renaming the blocking PartStokSelections method without changing this string would break
    ''' this call, because InvokeAsync looks the operation up by name.
    ''' </summary>
    Public Overloads Sub PartStokSelectionsAsync(ByVal QRCode As String, ByVal userState As Object)
        If (Me.PartStokSelectionsOperationCompleted Is Nothing) Then
            Me.PartStokSelectionsOperationCompleted = AddressOf Me.OnPartStokSelectionsOperationCompleted
        End If
        Me.InvokeAsync("PartStokSelections", New Object() {QRCode}, Me.PartStokSelectionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnPartStokSelectionsOperationCompleted(ByVal arg As Object)
        ' The backing delegate of PartStokSelectionsCompleted is read once here, and the event is
        ' raised only if handlers exist.
        If (Not (Me.PartStokSelectionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The callback runs through the asynchronous operation the base class created, so
            ' handlers run in the synchronization context that was current when the call started,
            ' such as the UI thread of a forms application.
            RaiseEvent PartStokSelectionsCompleted(Me, New PartStokSelectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes five string parameters, sent in declaration order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PartStokSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PartStokSave(ByVal IDIssue As String, ByVal IDClass As String, ByVal ID As String, ByVal State As String, ByVal Password As String) As String
        ' Array positions map to the method's parameters in declaration order. All five are
        ' String, so swapping two entries, for example IDClass and ID, compiles fine but sends
        ' each value under the other's element name.
        Dim results() As Object = Me.Invoke("PartStokSave", New Object() {IDIssue, IDClass, ID, State, Password})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the six-argument overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub PartStokSaveAsync(ByVal IDIssue As String, ByVal IDClass As String, ByVal ID As String, ByVal State As String, ByVal Password As String)
        Me.PartStokSaveAsync(IDIssue, IDClass, ID, State, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument order in this signature must stay the same as in the blocking PartStokSave
    ''' method, because the array built below is read against that method's parameter list.
    ''' </summary>
    Public Overloads Sub PartStokSaveAsync(ByVal IDIssue As String, ByVal IDClass As String, ByVal ID As String, ByVal State As String, ByVal Password As String, ByVal userState As Object)
        If (Me.PartStokSaveOperationCompleted Is Nothing) Then
            Me.PartStokSaveOperationCompleted = AddressOf Me.OnPartStokSaveOperationCompleted
        End If
        Me.InvokeAsync("PartStokSave", New Object() {IDIssue, IDClass, ID, State, Password}, Me.PartStokSaveOperationCompleted, userState)
    End Sub
    
    Private Sub OnPartStokSaveOperationCompleted(ByVal arg As Object)
        ' If no one subscribes to PartStokSaveCompleted, the result of the asynchronous save is
        ' silently dropped, including any error.
        If (Not (Me.PartStokSaveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the server's return value at index 0 when Error is Nothing.
            RaiseEvent PartStokSaveCompleted(Me, New PartStokSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PartSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PartSave(ByVal IDIssue As String, ByVal PartType As String, ByVal Qty As String, ByVal Password As String) As String
        ' PartType and Qty are strings here, so any numeric formatting of the quantity is up to
        ' the caller before the call.
        Dim results() As Object = Me.Invoke("PartSave", New Object() {IDIssue, PartType, Qty, Password})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts PartSave without a userState.
    ''' </summary>
    Public Overloads Sub PartSaveAsync(ByVal IDIssue As String, ByVal PartType As String, ByVal Qty As String, ByVal Password As String)
        Me.PartSaveAsync(IDIssue, PartType, Qty, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate, then starts PartSave asynchronously.
    ''' </summary>
    Public Overloads Sub PartSaveAsync(ByVal IDIssue As String, ByVal PartType As String, ByVal Qty As String, ByVal Password As String, ByVal userState As Object)
        If (Me.PartSaveOperationCompleted Is Nothing) Then
            Me.PartSaveOperationCompleted = AddressOf Me.OnPartSaveOperationCompleted
        End If
        Me.InvokeAsync("PartSave", New Object() {IDIssue, PartType, Qty, Password}, Me.PartSaveOperationCompleted, userState)
    End Sub
    
    Private Sub OnPartSaveOperationCompleted(ByVal arg As Object)
        ' Skips building event args when PartSaveCompleted has no handlers.
        If (Not (Me.PartSaveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PartSaveCompleted(Me, New PartSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two-parameter operation: the issue identifier first, then the password.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RequestToCloseJobcard", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RequestToCloseJobcard(ByVal IDIssue As String, ByVal Password As String) As String
        ' The order IDIssue then Password must match the parameter order of this method. The same
        ' order is used in the asynchronous overload below.
        Dim results() As Object = Me.Invoke("RequestToCloseJobcard", New Object() {IDIssue, Password})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub RequestToCloseJobcardAsync(ByVal IDIssue As String, ByVal Password As String)
        Me.RequestToCloseJobcardAsync(IDIssue, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts RequestToCloseJobcard asynchronously. The outcome arrives through
    ''' RequestToCloseJobcardCompleted.
    ''' </summary>
    Public Overloads Sub RequestToCloseJobcardAsync(ByVal IDIssue As String, ByVal Password As String, ByVal userState As Object)
        If (Me.RequestToCloseJobcardOperationCompleted Is Nothing) Then
            Me.RequestToCloseJobcardOperationCompleted = AddressOf Me.OnRequestToCloseJobcardOperationCompleted
        End If
        Me.InvokeAsync("RequestToCloseJobcard", New Object() {IDIssue, Password}, Me.RequestToCloseJobcardOperationCompleted, userState)
    End Sub
    
    Private Sub OnRequestToCloseJobcardOperationCompleted(ByVal arg As Object)
        ' The backing delegate of the RequestToCloseJobcardCompleted event.
        If (Not (Me.RequestToCloseJobcardCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RequestToCloseJobcardCompleted(Me, New RequestToCloseJobcardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameter list as RequestToCloseJobcard; only the operation name sent differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Advice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Advice(ByVal IDIssue As String, ByVal Password As String) As String
        ' The operation name "Advice" decides which server method runs, so calling Advice instead
        ' of RequestToCloseJobcard sends the same two values to a different operation.
        Dim results() As Object = Me.Invoke("Advice", New Object() {IDIssue, Password})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AdviceAsync(ByVal IDIssue As String, ByVal Password As String)
        Me.AdviceAsync(IDIssue, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the delegate on first use, then starts Advice asynchronously.
    ''' </summary>
    Public Overloads Sub AdviceAsync(ByVal IDIssue As String, ByVal Password As String, ByVal userState As Object)
        If (Me.AdviceOperationCompleted Is Nothing) Then
            Me.AdviceOperationCompleted = AddressOf Me.OnAdviceOperationCompleted
        End If
        Me.InvokeAsync("Advice", New Object() {IDIssue, Password}, Me.AdviceOperationCompleted, userState)
    End Sub
    
    Private Sub OnAdviceOperationCompleted(ByVal arg As Object)
        ' No handlers means no args object and no event.
        If (Not (Me.AdviceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AdviceCompleted(Me, New AdviceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three string parameters: an asset identifier, the scanned code and a password.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssetDetailsQrScan", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssetDetailsQrScan(ByVal IDAsset As String, ByVal QRCode As String, ByVal Password As String) As String
        ' The values are sent in the order IDAsset, QRCode, Password, matching the declared
        ' parameters.
        Dim results() As Object = Me.Invoke("AssetDetailsQrScan", New Object() {IDAsset, QRCode, Password})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AssetDetailsQrScanAsync(ByVal IDAsset As String, ByVal QRCode As String, ByVal Password As String)
        Me.AssetDetailsQrScanAsync(IDAsset, QRCode, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts AssetDetailsQrScan asynchronously.
    ''' </summary>
    Public Overloads Sub AssetDetailsQrScanAsync(ByVal IDAsset As String, ByVal QRCode As String, ByVal Password As String, ByVal userState As Object)
        If (Me.AssetDetailsQrScanOperationCompleted Is Nothing) Then
            Me.AssetDetailsQrScanOperationCompleted = AddressOf Me.OnAssetDetailsQrScanOperationCompleted
        End If
        Me.InvokeAsync("AssetDetailsQrScan", New Object() {IDAsset, QRCode, Password}, Me.AssetDetailsQrScanOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssetDetailsQrScanOperationCompleted(ByVal arg As Object)
        ' Raises AssetDetailsQrScanCompleted only when it has handlers.
        If (Not (Me.AssetDetailsQrScanCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssetDetailsQrScanCompleted(Me, New AssetDetailsQrScanCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is the only operation here with Double parameters. Note that Longitude comes before
    ''' Latitude, the reverse of the common "lat, long" order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JobcardPhotoAlocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JobcardPhotoAlocation(ByVal Serial As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal IDIssue As String) As String
        ' Longitude and Latitude are boxed Doubles in the array, and the serializer writes them as
        ' XML numbers, so callers pass numeric values rather than formatted text. Swapping them
        ' compiles without complaint, because both are Double.
        Dim results() As Object = Me.Invoke("JobcardPhotoAlocation", New Object() {Serial, Longitude, Latitude, IDIssue})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with Nothing as userState.
    ''' </summary>
    Public Overloads Sub JobcardPhotoAlocationAsync(ByVal Serial As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal IDIssue As String)
        Me.JobcardPhotoAlocationAsync(Serial, Longitude, Latitude, IDIssue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Keeps the same Longitude-then-Latitude order as the blocking method. The array built below
    ''' depends on it.
    ''' </summary>
    Public Overloads Sub JobcardPhotoAlocationAsync(ByVal Serial As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal IDIssue As String, ByVal userState As Object)
        If (Me.JobcardPhotoAlocationOperationCompleted Is Nothing) Then
            Me.JobcardPhotoAlocationOperationCompleted = AddressOf Me.OnJobcardPhotoAlocationOperationCompleted
        End If
        Me.InvokeAsync("JobcardPhotoAlocation", New Object() {Serial, Longitude, Latitude, IDIssue}, Me.JobcardPhotoAlocationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJobcardPhotoAlocationOperationCompleted(ByVal arg As Object)
        ' Checks that JobcardPhotoAlocationCompleted has subscribers before building its args.
        If (Not (Me.JobcardPhotoAlocationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JobcardPhotoAlocationCompleted(Me, New JobcardPhotoAlocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five strings. Symptom, Cause and Solution sit between IDIssue and Password.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResolutionSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResolutionSave(ByVal IDIssue As String, ByVal Symptom As String, ByVal Cause As String, ByVal Solution As String, ByVal Password As String) As String
        ' Positional mapping again: the three text fields share the type String, so their order in
        ' this array is the only thing that keeps each value under its own element.
        Dim results() As Object = Me.Invoke("ResolutionSave", New Object() {IDIssue, Symptom, Cause, Solution, Password})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ResolutionSaveAsync(ByVal IDIssue As String, ByVal Symptom As String, ByVal Cause As String, ByVal Solution As String, ByVal Password As String)
        Me.ResolutionSaveAsync(IDIssue, Symptom, Cause, Solution, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts ResolutionSave asynchronously with the caller's userState.
    ''' </summary>
    Public Overloads Sub ResolutionSaveAsync(ByVal IDIssue As String, ByVal Symptom As String, ByVal Cause As String, ByVal Solution As String, ByVal Password As String, ByVal userState As Object)
        If (Me.ResolutionSaveOperationCompleted Is Nothing) Then
            Me.ResolutionSaveOperationCompleted = AddressOf Me.OnResolutionSaveOperationCompleted
        End If
        Me.InvokeAsync("ResolutionSave", New Object() {IDIssue, Symptom, Cause, Solution, Password}, Me.ResolutionSaveOperationCompleted, userState)
    End Sub
    
    Private Sub OnResolutionSaveOperationCompleted(ByVal arg As Object)
        ' Raises ResolutionSaveCompleted only if handlers are attached.
        If (Not (Me.ResolutionSaveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ResolutionSaveCompleted(Me, New ResolutionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes Symptom and Cause but no Solution, and returns a string result.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResolutionSolutions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResolutionSolutions(ByVal IDIssue As String, ByVal Symptom As String, ByVal Cause As String, ByVal Password As String) As String
        ' Four values, sent in the declared parameter order.
        Dim results() As Object = Me.Invoke("ResolutionSolutions", New Object() {IDIssue, Symptom, Cause, Password})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ResolutionSolutionsAsync(ByVal IDIssue As String, ByVal Symptom As String, ByVal Cause As String, ByVal Password As String)
        Me.ResolutionSolutionsAsync(IDIssue, Symptom, Cause, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts ResolutionSolutions asynchronously.
    ''' </summary>
    Public Overloads Sub ResolutionSolutionsAsync(ByVal IDIssue As String, ByVal Symptom As String, ByVal Cause As String, ByVal Password As String, ByVal userState As Object)
        If (Me.ResolutionSolutionsOperationCompleted Is Nothing) Then
            Me.ResolutionSolutionsOperationCompleted = AddressOf Me.OnResolutionSolutionsOperationCompleted
        End If
        Me.InvokeAsync("ResolutionSolutions", New Object() {IDIssue, Symptom, Cause, Password}, Me.ResolutionSolutionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnResolutionSolutionsOperationCompleted(ByVal arg As Object)
        ' The backing delegate of ResolutionSolutionsCompleted.
        If (Not (Me.ResolutionSolutionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ResolutionSolutionsCompleted(Me, New ResolutionSolutionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is the only operation here whose return value is an Integer; all the others return
    ''' String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MyJobcards", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MyJobcards(ByVal Serial As String) As Integer
        Dim results() As Object = Me.Invoke("MyJobcards", New Object() {Serial})
        ' With Option Strict Off, CType still converts explicitly. A Nothing element becomes 0, so
        ' a nil response reads as 0 instead of failing.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub MyJobcardsAsync(ByVal Serial As String)
        Me.MyJobcardsAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts MyJobcards asynchronously. The integer result comes back inside the Results array of
    ''' the event args.
    ''' </summary>
    Public Overloads Sub MyJobcardsAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.MyJobcardsOperationCompleted Is Nothing) Then
            Me.MyJobcardsOperationCompleted = AddressOf Me.OnMyJobcardsOperationCompleted
        End If
        Me.InvokeAsync("MyJobcards", New Object() {Serial}, Me.MyJobcardsOperationCompleted, userState)
    End Sub
    
    Private Sub OnMyJobcardsOperationCompleted(ByVal arg As Object)
        ' No event args are built when MyJobcardsCompleted has no handlers.
        If (Not (Me.MyJobcardsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MyJobcardsCompleted(Me, New MyJobcardsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a single issue identifier and returns a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Checklist", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Checklist(ByVal IDIssue As String) As String
        ' Sends IDIssue as the only parameter of the Checklist request.
        Dim results() As Object = Me.Invoke("Checklist", New Object() {IDIssue})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ChecklistAsync(ByVal IDIssue As String)
        Me.ChecklistAsync(IDIssue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts Checklist asynchronously.
    ''' </summary>
    Public Overloads Sub ChecklistAsync(ByVal IDIssue As String, ByVal userState As Object)
        If (Me.ChecklistOperationCompleted Is Nothing) Then
            Me.ChecklistOperationCompleted = AddressOf Me.OnChecklistOperationCompleted
        End If
        Me.InvokeAsync("Checklist", New Object() {IDIssue}, Me.ChecklistOperationCompleted, userState)
    End Sub
    
    Private Sub OnChecklistOperationCompleted(ByVal arg As Object)
        ' Raises ChecklistCompleted only when it has subscribers.
        If (Not (Me.ChecklistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ChecklistCompleted(Me, New ChecklistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two strings: the serial first, then the ID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Enroll", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Enroll(ByVal Serial As String, ByVal ID As String) As String
        ' The values go in the order Serial then ID, as declared.
        Dim results() As Object = Me.Invoke("Enroll", New Object() {Serial, ID})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub EnrollAsync(ByVal Serial As String, ByVal ID As String)
        Me.EnrollAsync(Serial, ID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts Enroll asynchronously with the caller's userState.
    ''' </summary>
    Public Overloads Sub EnrollAsync(ByVal Serial As String, ByVal ID As String, ByVal userState As Object)
        If (Me.EnrollOperationCompleted Is Nothing) Then
            Me.EnrollOperationCompleted = AddressOf Me.OnEnrollOperationCompleted
        End If
        Me.InvokeAsync("Enroll", New Object() {Serial, ID}, Me.EnrollOperationCompleted, userState)
    End Sub
    
    Private Sub OnEnrollOperationCompleted(ByVal arg As Object)
        ' The backing delegate of EnrollCompleted.
        If (Not (Me.EnrollCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EnrollCompleted(Me, New EnrollCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a serial and returns a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HandheldLicense", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function HandheldLicense(ByVal Serial As String) As String
        ' Sends Serial as the only parameter of HandheldLicense.
        Dim results() As Object = Me.Invoke("HandheldLicense", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub HandheldLicenseAsync(ByVal Serial As String)
        Me.HandheldLicenseAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts HandheldLicense asynchronously.
    ''' </summary>
    Public Overloads Sub HandheldLicenseAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.HandheldLicenseOperationCompleted Is Nothing) Then
            Me.HandheldLicenseOperationCompleted = AddressOf Me.OnHandheldLicenseOperationCompleted
        End If
        Me.InvokeAsync("HandheldLicense", New Object() {Serial}, Me.HandheldLicenseOperationCompleted, userState)
    End Sub
    
    Private Sub OnHandheldLicenseOperationCompleted(ByVal arg As Object)
        ' Skips the event when HandheldLicenseCompleted has no handlers.
        If (Not (Me.HandheldLicenseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent HandheldLicenseCompleted(Me, New HandheldLicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The base64Binary data type makes the serializer write Filedata as base64 text inside its
    ''' element. Every 3 bytes become 4 characters, so a 3000-byte file adds 4000 characters to the
    ''' request body.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HuntingRegister", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function HuntingRegister(ByVal Serial As String, ByVal Reference As String, ByVal IDPrinciple As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Filedata() As Byte) As String
        ' IDPrinciple goes as a boxed Integer. The whole byte array is encoded into the request in
        ' memory before it is sent.
        Dim results() As Object = Me.Invoke("HuntingRegister", New Object() {Serial, Reference, IDPrinciple, Filedata})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with Nothing as userState.
    ''' </summary>
    Public Overloads Sub HuntingRegisterAsync(ByVal Serial As String, ByVal Reference As String, ByVal IDPrinciple As Integer, ByVal Filedata() As Byte)
        Me.HuntingRegisterAsync(Serial, Reference, IDPrinciple, Filedata, Nothing)
    End Sub
    
    ''' <summary>
    ''' The Filedata parameter here has no XmlElement attribute of its own. The base64 encoding
    ''' still applies, because InvokeAsync takes the parameter layout from the attributed
    ''' HuntingRegister method.
    ''' </summary>
    Public Overloads Sub HuntingRegisterAsync(ByVal Serial As String, ByVal Reference As String, ByVal IDPrinciple As Integer, ByVal Filedata() As Byte, ByVal userState As Object)
        If (Me.HuntingRegisterOperationCompleted Is Nothing) Then
            Me.HuntingRegisterOperationCompleted = AddressOf Me.OnHuntingRegisterOperationCompleted
        End If
        Me.InvokeAsync("HuntingRegister", New Object() {Serial, Reference, IDPrinciple, Filedata}, Me.HuntingRegisterOperationCompleted, userState)
    End Sub
    
    Private Sub OnHuntingRegisterOperationCompleted(ByVal arg As Object)
        ' Raises HuntingRegisterCompleted only when handlers exist.
        If (Not (Me.HuntingRegisterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent HuntingRegisterCompleted(Me, New HuntingRegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same signature and base64 handling as HuntingRegister. Only the operation name sent differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MetaDocuments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MetaDocuments(ByVal Serial As String, ByVal Reference As String, ByVal IDPrinciple As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Filedata() As Byte) As String
        ' The four values follow the same order as in HuntingRegister, so the two calls can share
        ' the same prepared arguments.
        Dim results() As Object = Me.Invoke("MetaDocuments", New Object() {Serial, Reference, IDPrinciple, Filedata})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub MetaDocumentsAsync(ByVal Serial As String, ByVal Reference As String, ByVal IDPrinciple As Integer, ByVal Filedata() As Byte)
        Me.MetaDocumentsAsync(Serial, Reference, IDPrinciple, Filedata, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts MetaDocuments asynchronously. The same parameter layout comes from the attributed
    ''' method above.
    ''' </summary>
    Public Overloads Sub MetaDocumentsAsync(ByVal Serial As String, ByVal Reference As String, ByVal IDPrinciple As Integer, ByVal Filedata() As Byte, ByVal userState As Object)
        If (Me.MetaDocumentsOperationCompleted Is Nothing) Then
            Me.MetaDocumentsOperationCompleted = AddressOf Me.OnMetaDocumentsOperationCompleted
        End If
        Me.InvokeAsync("MetaDocuments", New Object() {Serial, Reference, IDPrinciple, Filedata}, Me.MetaDocumentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnMetaDocumentsOperationCompleted(ByVal arg As Object)
        ' The backing delegate of MetaDocumentsCompleted. It is Nothing while no handler is
        ' attached.
        If (Not (Me.MetaDocumentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the server's result, any error, the cancellation flag and the caller's state
            ' to MetaDocumentsCompleted handlers.
            RaiseEvent MetaDocumentsCompleted(Me, New MetaDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
End Class
