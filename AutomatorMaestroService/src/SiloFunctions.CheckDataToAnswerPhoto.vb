' Wraps a set of remote SOAP operations as methods of a web service client, so callers can use
' each remote operation like a local method. Each operation comes in three forms: a blocking
' function that sends the request through Invoke and returns the first result as a String, and two
' async overloads that start the request through InvokeAsync and return at once. When an async
' request finishes, a private per-operation callback wraps the outcome in that operation's
' event-args type and raises the matching public Completed event. All shown operations take and
' return plain strings, so any parsing or formatting of IDs, flags, coordinates or photos is left
' to the caller. To get an async result, a handler must be attached to the Completed event before
' the XxxAsync call; otherwise the outcome is dropped.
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
    ''' Runs when an async GetAlert request finishes. InvokeAsync queues it through the
    ''' AsyncOperation it created, so in a UI app it runs on the thread that started the call, not
    ''' on a network thread.
    ''' </summary>
    Private Sub OnGetAlertOperationCompleted(ByVal arg As Object)
        ' GetAlertCompletedEvent is the hidden delegate field VB keeps behind the
        ' GetAlertCompleted event, and it is Nothing while no handler is attached. Not binds more
        ' loosely than Is, so this reads Not (x Is Nothing). With no handler the result, and any
        ' error, are simply not delivered.
        If (Not (Me.GetAlertCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes its callback an InvokeCompletedEventArgs, so this
            ' narrowing cast matches what the base class sends.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array, the error, the cancel flag and the caller's userState are handed
            ' on in that order. A handler should check Error and Cancelled before relying on the
            ' results, because a failed or cancelled call carries no usable return value.
            RaiseEvent GetAlertCompleted(Me, New GetAlertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Maps this method to a SOAP action and to request and response namespaces. With Literal use
    ''' and Wrapped style, the request body is one element named after the operation, and it holds
    ''' one child element per parameter, named after the VB parameter. Renaming Serial would
    ''' therefore change the element the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckData(ByVal Serial As String) As String
        ' Invoke finds the method to serialize by this string, so it must match the VB method name
        ' exactly. The array entries map to the parameters by position. The call blocks until the
        ' response arrives; a SOAP fault surfaces as a SoapException and a transport failure as a
        ' WebException.
        Dim results() As Object = Me.Invoke("CheckData", New Object() {Serial})
        ' Slot 0 holds the operation's return value. Later slots would carry ByRef or out
        ' parameters, and this operation has none. If the deserialized value is Nothing, CType
        ' passes Nothing through instead of throwing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. Calls started this way carry no state to tell them apart in the
    ''' Completed handler, and none that CancelAsync could target.
    ''' </summary>
    Public Overloads Sub CheckDataAsync(ByVal Serial As String)
        Me.CheckDataAsync(Serial, Nothing)
    End Sub
    
    Public Overloads Sub CheckDataAsync(ByVal Serial As String, ByVal userState As Object)
        ' The callback delegate is created on the first async call and then reused for every later
        ' CheckData call on this proxy instance, so repeated calls don't allocate a new delegate
        ' each time.
        If (Me.CheckDataOperationCompleted Is Nothing) Then
            Me.CheckDataOperationCompleted = AddressOf Me.OnCheckDataOperationCompleted
        End If
        ' Returns before the service answers; the string result arrives only through
        ' CheckDataCompleted. userState travels with the request, comes back in the event args,
        ' and is the key CancelAsync uses to cancel this particular call.
        Me.InvokeAsync("CheckData", New Object() {Serial}, Me.CheckDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckDataOperationCompleted(ByVal arg As Object)
        ' Same guard as the other completion callbacks: the CheckDataCompleted event is raised
        ' only when at least one handler is attached.
        If (Not (Me.CheckDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' CheckDataCompletedEventArgs receives the raw results array, so the string the
            ' service returned sits in slot 0 of the results passed in.
            RaiseEvent CheckDataCompleted(Me, New CheckDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as CheckData, with its own action name. The string "Modules" serves both as the
    ''' action suffix here and as the lookup key passed to Invoke below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Modules(ByVal Serial As String) As String
        ' The single serial is sent as the only child of the Modules request element.
        Dim results() As Object = Me.Invoke("Modules", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ModulesAsync(ByVal Serial As String)
        Me.ModulesAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own delegate field, ModulesOperationCompleted, so completions of Modules and
    ''' CheckData calls reach different events even when both run at once.
    ''' </summary>
    Public Overloads Sub ModulesAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.ModulesOperationCompleted Is Nothing) Then
            Me.ModulesOperationCompleted = AddressOf Me.OnModulesOperationCompleted
        End If
        Me.InvokeAsync("Modules", New Object() {Serial}, Me.ModulesOperationCompleted, userState)
    End Sub
    
    Private Sub OnModulesOperationCompleted(ByVal arg As Object)
        ' A ModulesCompleted handler attached after the call started still receives the result,
        ' because the event is checked only when the response arrives.
        If (Not (Me.ModulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ModulesCompleted(Me, New ModulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The wire element for the argument is named ModuleName, after the VB parameter, so the
    ''' service must expect that exact name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lessons", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Lessons(ByVal ModuleName As String) As String
        ' The module name is sent exactly as given; this proxy does no trimming or validation.
        Dim results() As Object = Me.Invoke("Lessons", New Object() {ModuleName})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub LessonsAsync(ByVal ModuleName As String)
        Me.LessonsAsync(ModuleName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds OnLessonsOperationCompleted, then starts the request and returns at once.
    ''' </summary>
    Public Overloads Sub LessonsAsync(ByVal ModuleName As String, ByVal userState As Object)
        If (Me.LessonsOperationCompleted Is Nothing) Then
            Me.LessonsOperationCompleted = AddressOf Me.OnLessonsOperationCompleted
        End If
        Me.InvokeAsync("Lessons", New Object() {ModuleName}, Me.LessonsOperationCompleted, userState)
    End Sub
    
    Private Sub OnLessonsOperationCompleted(ByVal arg As Object)
        ' Without a LessonsCompleted handler, a finished Lessons call, including any fault, is not
        ' reported anywhere.
        If (Not (Me.LessonsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LessonsCompleted(Me, New LessonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a lesson identifier as text and returns the service's answer as a single string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tests", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Tests(ByVal Lesson As String) As String
        ' Blocks the caller for the full round trip; for UI code the TestsAsync overloads avoid
        ' freezing the thread.
        Dim results() As Object = Me.Invoke("Tests", New Object() {Lesson})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub TestsAsync(ByVal Lesson As String)
        Me.TestsAsync(Lesson, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is stored only by the base class for this call and handed back through
    ''' TestsCompleted.
    ''' </summary>
    Public Overloads Sub TestsAsync(ByVal Lesson As String, ByVal userState As Object)
        If (Me.TestsOperationCompleted Is Nothing) Then
            Me.TestsOperationCompleted = AddressOf Me.OnTestsOperationCompleted
        End If
        Me.InvokeAsync("Tests", New Object() {Lesson}, Me.TestsOperationCompleted, userState)
    End Sub
    
    Private Sub OnTestsOperationCompleted(ByVal arg As Object)
        ' Runs once per finished Tests call, successful, failed or cancelled alike.
        If (Not (Me.TestsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TestsCompleted(Me, New TestsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' IDTask is typed String, so a numeric identifier is sent in whatever text form the caller
    ''' gives; this proxy does not check that it parses.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Instructions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Instructions(ByVal IDTask As String) As String
        ' Wraps IDTask as the only child of the Instructions request element.
        Dim results() As Object = Me.Invoke("Instructions", New Object() {IDTask})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub InstructionsAsync(ByVal IDTask As String)
        Me.InstructionsAsync(IDTask, Nothing)
    End Sub
    
    ''' <summary>
    ''' Shares the lazily bound pattern: the first call sets InstructionsOperationCompleted and
    ''' every later call reuses it.
    ''' </summary>
    Public Overloads Sub InstructionsAsync(ByVal IDTask As String, ByVal userState As Object)
        If (Me.InstructionsOperationCompleted Is Nothing) Then
            Me.InstructionsOperationCompleted = AddressOf Me.OnInstructionsOperationCompleted
        End If
        Me.InvokeAsync("Instructions", New Object() {IDTask}, Me.InstructionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnInstructionsOperationCompleted(ByVal arg As Object)
        ' The InstructionsCompleted event fires only when it has subscribers.
        If (Not (Me.InstructionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InstructionsCompleted(Me, New InstructionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same kind of task identifier as Instructions but goes to a separate remote action,
    ''' Managers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Managers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Managers(ByVal IDTask As String) As String
        ' Invoke raises any SOAP fault from Managers as an exception here rather than returning an
        ' error string.
        Dim results() As Object = Me.Invoke("Managers", New Object() {IDTask})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ManagersAsync(ByVal IDTask As String)
        Me.ManagersAsync(IDTask, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts a Managers request in the background; the answer comes back through
    ''' ManagersCompleted.
    ''' </summary>
    Public Overloads Sub ManagersAsync(ByVal IDTask As String, ByVal userState As Object)
        If (Me.ManagersOperationCompleted Is Nothing) Then
            Me.ManagersOperationCompleted = AddressOf Me.OnManagersOperationCompleted
        End If
        Me.InvokeAsync("Managers", New Object() {IDTask}, Me.ManagersOperationCompleted, userState)
    End Sub
    
    Private Sub OnManagersOperationCompleted(ByVal arg As Object)
        ' The outcome is built into ManagersCompletedEventArgs only when a handler is attached.
        If (Not (Me.ManagersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ManagersCompleted(Me, New ManagersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Keyed by a serial, like CheckData and Modules, and sent under the element name Serial.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MyTasks", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MyTasks(ByVal Serial As String) As String
        ' The serial is passed on unchanged as the single request parameter.
        Dim results() As Object = Me.Invoke("MyTasks", New Object() {Serial})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub MyTasksAsync(ByVal Serial As String)
        Me.MyTasksAsync(Serial, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses MyTasksOperationCompleted after the first async call on this instance.
    ''' </summary>
    Public Overloads Sub MyTasksAsync(ByVal Serial As String, ByVal userState As Object)
        If (Me.MyTasksOperationCompleted Is Nothing) Then
            Me.MyTasksOperationCompleted = AddressOf Me.OnMyTasksOperationCompleted
        End If
        Me.InvokeAsync("MyTasks", New Object() {Serial}, Me.MyTasksOperationCompleted, userState)
    End Sub
    
    Private Sub OnMyTasksOperationCompleted(ByVal arg As Object)
        ' A MyTasks result with no subscriber is discarded silently.
        If (Not (Me.MyTasksCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MyTasksCompleted(Me, New MyTasksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches details for one task identifier; the whole answer arrives as one string for the
    ''' caller to parse.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TaskDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function TaskDetails(ByVal IDTask As String) As String
        ' Blocks until TaskDetails returns or fails with an exception.
        Dim results() As Object = Me.Invoke("TaskDetails", New Object() {IDTask})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub TaskDetailsAsync(ByVal IDTask As String)
        Me.TaskDetailsAsync(IDTask, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback is bound once per proxy instance and then reused.
    ''' </summary>
    Public Overloads Sub TaskDetailsAsync(ByVal IDTask As String, ByVal userState As Object)
        If (Me.TaskDetailsOperationCompleted Is Nothing) Then
            Me.TaskDetailsOperationCompleted = AddressOf Me.OnTaskDetailsOperationCompleted
        End If
        Me.InvokeAsync("TaskDetails", New Object() {IDTask}, Me.TaskDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnTaskDetailsOperationCompleted(ByVal arg As Object)
        ' The TaskDetailsCompleted event is raised only when it has subscribers.
        If (Not (Me.TaskDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TaskDetailsCompleted(Me, New TaskDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Keyed by a checklist identifier rather than a task, and sent under the element name
    ''' IDChecklist.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChecklistSections", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ChecklistSections(ByVal IDChecklist As String) As String
        ' The identifier is sent as the only parameter of ChecklistSections.
        Dim results() As Object = Me.Invoke("ChecklistSections", New Object() {IDChecklist})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ChecklistSectionsAsync(ByVal IDChecklist As String)
        Me.ChecklistSectionsAsync(IDChecklist, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request and returns; the ChecklistSectionsCompleted handler receives the result
    ''' later.
    ''' </summary>
    Public Overloads Sub ChecklistSectionsAsync(ByVal IDChecklist As String, ByVal userState As Object)
        If (Me.ChecklistSectionsOperationCompleted Is Nothing) Then
            Me.ChecklistSectionsOperationCompleted = AddressOf Me.OnChecklistSectionsOperationCompleted
        End If
        Me.InvokeAsync("ChecklistSections", New Object() {IDChecklist}, Me.ChecklistSectionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnChecklistSectionsOperationCompleted(ByVal arg As Object)
        ' Fires ChecklistSectionsCompleted only when it has subscribers.
        If (Not (Me.ChecklistSectionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ChecklistSectionsCompleted(Me, New ChecklistSectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no arguments, so the wrapped request element carries no child elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MenuSections", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MenuSections() As String
        ' New Object(-1) {} is a zero-length array, since an upper bound of -1 in VB means no
        ' elements. It matches the empty parameter list.
        Dim results() As Object = Me.Invoke("MenuSections", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' With no operation arguments, the two async overloads differ only in whether a userState is
    ''' supplied.
    ''' </summary>
    Public Overloads Sub MenuSectionsAsync()
        Me.MenuSectionsAsync(Nothing)
    End Sub
    
    Public Overloads Sub MenuSectionsAsync(ByVal userState As Object)
        If (Me.MenuSectionsOperationCompleted Is Nothing) Then
            Me.MenuSectionsOperationCompleted = AddressOf Me.OnMenuSectionsOperationCompleted
        End If
        ' Sends the same empty parameter array as the blocking form.
        Me.InvokeAsync("MenuSections", New Object(-1) {}, Me.MenuSectionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnMenuSectionsOperationCompleted(ByVal arg As Object)
        ' A MenuSections result is delivered only when a handler is attached.
        If (Not (Me.MenuSectionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MenuSectionsCompleted(Me, New MenuSectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The argument goes out under the element name RecipeClass, whatever value the caller passes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dishes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Dishes(ByVal RecipeClass As String) As String
        ' Returns slot 0 of the response as the Dishes result string.
        Dim results() As Object = Me.Invoke("Dishes", New Object() {RecipeClass})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DishesAsync(ByVal RecipeClass As String)
        Me.DishesAsync(RecipeClass, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds OnDishesOperationCompleted once, then starts the request without waiting.
    ''' </summary>
    Public Overloads Sub DishesAsync(ByVal RecipeClass As String, ByVal userState As Object)
        If (Me.DishesOperationCompleted Is Nothing) Then
            Me.DishesOperationCompleted = AddressOf Me.OnDishesOperationCompleted
        End If
        Me.InvokeAsync("Dishes", New Object() {RecipeClass}, Me.DishesOperationCompleted, userState)
    End Sub
    
    Private Sub OnDishesOperationCompleted(ByVal arg As Object)
        ' The DishesCompleted event fires only when it has subscribers.
        If (Not (Me.DishesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DishesCompleted(Me, New DishesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a person identifier as text, sent under the element name IDPerson.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ListOrders(ByVal IDPerson As String) As String
        ' A fault from the ListOrders action is raised as an exception at this line.
        Dim results() As Object = Me.Invoke("ListOrders", New Object() {IDPerson})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ListOrdersAsync(ByVal IDPerson As String)
        Me.ListOrdersAsync(IDPerson, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState supplied here comes back unchanged in ListOrdersCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub ListOrdersAsync(ByVal IDPerson As String, ByVal userState As Object)
        If (Me.ListOrdersOperationCompleted Is Nothing) Then
            Me.ListOrdersOperationCompleted = AddressOf Me.OnListOrdersOperationCompleted
        End If
        Me.InvokeAsync("ListOrders", New Object() {IDPerson}, Me.ListOrdersOperationCompleted, userState)
    End Sub
    
    Private Sub OnListOrdersOperationCompleted(ByVal arg As Object)
        ' No subscriber means the ListOrders result is not delivered.
        If (Not (Me.ListOrdersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ListOrdersCompleted(Me, New ListOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like MenuSections, this operation has no arguments and sends an empty wrapper element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListStores", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ListStores() As String
        ' A zero-length parameter array matches the empty signature of ListStores.
        Dim results() As Object = Me.Invoke("ListStores", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ListStoresAsync()
        Me.ListStoresAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback is bound on first use and reused for later ListStores calls.
    ''' </summary>
    Public Overloads Sub ListStoresAsync(ByVal userState As Object)
        If (Me.ListStoresOperationCompleted Is Nothing) Then
            Me.ListStoresOperationCompleted = AddressOf Me.OnListStoresOperationCompleted
        End If
        Me.InvokeAsync("ListStores", New Object(-1) {}, Me.ListStoresOperationCompleted, userState)
    End Sub
    
    Private Sub OnListStoresOperationCompleted(ByVal arg As Object)
        ' The ListStoresCompleted event fires only when it has subscribers.
        If (Not (Me.ListStoresCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ListStoresCompleted(Me, New ListStoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends two arguments; the wrapped request holds an IDPerson element followed by a Dish
    ''' element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderDish", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function OrderDish(ByVal IDPerson As String, ByVal Dish As String) As String
        ' Array order must follow the parameter order. If the two entries were swapped, the dish
        ' text would be sent in the IDPerson element and the person ID in the Dish element.
        Dim results() As Object = Me.Invoke("OrderDish", New Object() {IDPerson, Dish})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub OrderDishAsync(ByVal IDPerson As String, ByVal Dish As String)
        Me.OrderDishAsync(IDPerson, Dish, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both arguments are captured into the parameter array now, and the request is then sent in
    ''' the background.
    ''' </summary>
    Public Overloads Sub OrderDishAsync(ByVal IDPerson As String, ByVal Dish As String, ByVal userState As Object)
        If (Me.OrderDishOperationCompleted Is Nothing) Then
            Me.OrderDishOperationCompleted = AddressOf Me.OnOrderDishOperationCompleted
        End If
        Me.InvokeAsync("OrderDish", New Object() {IDPerson, Dish}, Me.OrderDishOperationCompleted, userState)
    End Sub
    
    Private Sub OnOrderDishOperationCompleted(ByVal arg As Object)
        ' OrderDishCompleted is raised only when it has subscribers.
        If (Not (Me.OrderDishCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OrderDishCompleted(Me, New OrderDishCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes three strings, sent as IDChecklist, Section and IDTask elements in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChecklistQuestions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ChecklistQuestions(ByVal IDChecklist As String, ByVal Section As String, ByVal IDTask As String) As String
        ' The three values map by position to the three parameters, so the array order must stay
        ' in step with the signature.
        Dim results() As Object = Me.Invoke("ChecklistQuestions", New Object() {IDChecklist, Section, IDTask})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ChecklistQuestionsAsync(ByVal IDChecklist As String, ByVal Section As String, ByVal IDTask As String)
        Me.ChecklistQuestionsAsync(IDChecklist, Section, IDTask, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the three-argument request and returns; the answer arrives through
    ''' ChecklistQuestionsCompleted.
    ''' </summary>
    Public Overloads Sub ChecklistQuestionsAsync(ByVal IDChecklist As String, ByVal Section As String, ByVal IDTask As String, ByVal userState As Object)
        If (Me.ChecklistQuestionsOperationCompleted Is Nothing) Then
            Me.ChecklistQuestionsOperationCompleted = AddressOf Me.OnChecklistQuestionsOperationCompleted
        End If
        Me.InvokeAsync("ChecklistQuestions", New Object() {IDChecklist, Section, IDTask}, Me.ChecklistQuestionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnChecklistQuestionsOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the finished ChecklistQuestions call goes unreported.
        If (Not (Me.ChecklistQuestionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ChecklistQuestionsCompleted(Me, New ChecklistQuestionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Coordinates are strings, so their text format is the caller's choice. A value such as "12,5"
    ''' from a comma-decimal culture is sent exactly as written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/StoreProximity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StoreProximity(ByVal Store As String, ByVal DeviceLongitude As String, ByVal DeviceLatitude As String) As String
        ' Longitude precedes latitude in both the signature and the array; swapping them here
        ' would send each value under the other coordinate's element name.
        Dim results() As Object = Me.Invoke("StoreProximity", New Object() {Store, DeviceLongitude, DeviceLatitude})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub StoreProximityAsync(ByVal Store As String, ByVal DeviceLongitude As String, ByVal DeviceLatitude As String)
        Me.StoreProximityAsync(Store, DeviceLongitude, DeviceLatitude, Nothing)
    End Sub
    
    ''' <summary>
    ''' Passes all three values and the optional userState on to InvokeAsync.
    ''' </summary>
    Public Overloads Sub StoreProximityAsync(ByVal Store As String, ByVal DeviceLongitude As String, ByVal DeviceLatitude As String, ByVal userState As Object)
        If (Me.StoreProximityOperationCompleted Is Nothing) Then
            Me.StoreProximityOperationCompleted = AddressOf Me.OnStoreProximityOperationCompleted
        End If
        Me.InvokeAsync("StoreProximity", New Object() {Store, DeviceLongitude, DeviceLatitude}, Me.StoreProximityOperationCompleted, userState)
    End Sub
    
    Private Sub OnStoreProximityOperationCompleted(ByVal arg As Object)
        ' StoreProximityCompleted fires only when it has subscribers.
        If (Not (Me.StoreProximityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent StoreProximityCompleted(Me, New StoreProximityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' IsChecked is a String rather than a Boolean, so whatever text the caller picks, such as
    ''' "true" or "1", is sent without being normalized. Comment may be empty or Nothing and is
    ''' passed through as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnswerQuestion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AnswerQuestion(ByVal IDTask As String, ByVal IDQuestion As String, ByVal IsChecked As String, ByVal Comment As String) As String
        ' The four values go out in the order IDTask, IDQuestion, IsChecked, Comment, matching the
        ' signature.
        Dim results() As Object = Me.Invoke("AnswerQuestion", New Object() {IDTask, IDQuestion, IsChecked, Comment})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AnswerQuestionAsync(ByVal IDTask As String, ByVal IDQuestion As String, ByVal IsChecked As String, ByVal Comment As String)
        Me.AnswerQuestionAsync(IDTask, IDQuestion, IsChecked, Comment, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the answer submission in the background; success or failure is reported only through
    ''' AnswerQuestionCompleted.
    ''' </summary>
    Public Overloads Sub AnswerQuestionAsync(ByVal IDTask As String, ByVal IDQuestion As String, ByVal IsChecked As String, ByVal Comment As String, ByVal userState As Object)
        If (Me.AnswerQuestionOperationCompleted Is Nothing) Then
            Me.AnswerQuestionOperationCompleted = AddressOf Me.OnAnswerQuestionOperationCompleted
        End If
        Me.InvokeAsync("AnswerQuestion", New Object() {IDTask, IDQuestion, IsChecked, Comment}, Me.AnswerQuestionOperationCompleted, userState)
    End Sub
    
    Private Sub OnAnswerQuestionOperationCompleted(ByVal arg As Object)
        ' A failed AnswerQuestion call with no subscriber is not reported anywhere.
        If (Not (Me.AnswerQuestionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AnswerQuestionCompleted(Me, New AnswerQuestionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The photo travels as a String, so any binary image must be turned into text before this
    ''' call. The whole image rides inside the request body.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnswerPhoto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AnswerPhoto(ByVal IDTask As String, ByVal IDQuestion As String, ByVal Photo As String) As String
        ' A large photo string makes this blocking call last as long as the full upload plus the
        ' reply, and it is bounded by the proxy's Timeout.
        Dim results() As Object = Me.Invoke("AnswerPhoto", New Object() {IDTask, IDQuestion, Photo})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AnswerPhotoAsync(ByVal IDTask As String, ByVal IDQuestion As String, ByVal Photo As String)
        Me.AnswerPhotoAsync(IDTask, IDQuestion, Photo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the photo upload in the background; the answer comes back through
    ''' AnswerPhotoCompleted.
    ''' </summary>
    Public Overloads Sub AnswerPhotoAsync(ByVal IDTask As String, ByVal IDQuestion As String, ByVal Photo As String, ByVal userState As Object)
        If (Me.AnswerPhotoOperationCompleted Is Nothing) Then
            Me.AnswerPhotoOperationCompleted = AddressOf Me.OnAnswerPhotoOperationCompleted
        End If
        Me.InvokeAsync("AnswerPhoto", New Object() {IDTask, IDQuestion, Photo}, Me.AnswerPhotoOperationCompleted, userState)
    End Sub
    
    Private Sub OnAnswerPhotoOperationCompleted(ByVal arg As Object)
        ' The AnswerPhotoCompleted event is raised only when a handler is attached.
        If (Not (Me.AnswerPhotoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AnswerPhotoCompleted(Me, New AnswerPhotoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
