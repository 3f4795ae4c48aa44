' Defines one event-argument class per asynchronous web-service operation, each carrying a
' finished call's outcome to the handler of its Completed event. Every class takes the raw results
' array, the error, the cancellation flag and the caller's user state in a Friend constructor. It
' passes the last three to AsyncCompletedEventArgs and keeps the array itself. Its Result property
' first calls RaiseExceptionIfNecessary, so reading it after a failed or cancelled call throws
' instead of returning, and then converts element zero of the array. All classes return String
' except SnitchLiveCompletedEventArgs, which returns Integer.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AckIssueCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the decoded return values of the call. Only index zero is ever read, so any further
    ''' elements are kept but never used by this class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope limits construction to code in the same assembly, so handlers receive instances
    ''' but cannot build them. The exception, cancelled and userState arguments describe how the
    ''' call ended.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Visual Basic requires the base constructor call to come first. AsyncCompletedEventArgs
        ' stores the error, cancellation flag and user state that Error, Cancelled and UserState
        ' later expose.
        MyBase.New(exception, cancelled, userState)
        ' Arrays are reference types, so this keeps the caller's array rather than a copy, and
        ' changing its elements afterwards changes what Result returns.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' When Error is set this throws a TargetInvocationException wrapping it; when only
            ' Cancelled is True it throws InvalidOperationException. In either case the Return
            ' below is never reached, so check Error or Cancelled before reading Result.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off, CType goes through the Visual Basic runtime conversion. A
            ' String element passes through, a Nothing element yields Nothing, and an Integer 42
            ' becomes "42". An empty array raises IndexOutOfRangeException and a Nothing array
            ' raises NullReferenceException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AssessCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Nothing in this class assigns the field again after construction, so Result reads the same
    ''' element on every access.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each access repeats the error check and the conversion. Nothing is cached, so reading it
    ''' twice performs two conversions but returns equal strings.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Keeping this check ahead of the Return means a failed or cancelled call surfaces as
            ' the recorded error, never as an index or conversion error from the array.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AssessExCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The userState value comes back through UserState, which lets a handler that started several
    ''' AssessEx calls tell which one this completion belongs to.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Only element zero matters, so a results array of length three still yields just its
            ' first item here.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MySynapseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Construction never validates the array. An empty or Nothing array is accepted here and only
    ''' fails later, when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' A handler that only needs UserState or Error can skip Result entirely. Within this
            ' class, only this getter enforces the error check.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AlertsInVicinityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Argument order is results, exception, cancelled, userState. The last three are forwarded in
    ''' the base class's order of exception, cancelled, userState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' If element zero holds a Boolean True, the runtime conversion produces "True" rather
            ' than failing, because Option Strict Off lets CType carry out this conversion.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CheckPlateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Declared Private, so handlers see the value only through the typed Result and cannot reach
    ''' the other elements.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' For a cancelled call without an error, Error is Nothing and Cancelled is True, so
            ' this throws InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SignalBufferCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only, so the outcome is fixed once the instance exists, and one handler cannot
    ''' overwrite it for later subscribers.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in element zero returns Nothing, not an empty string, so callers comparing
            ' with "" must also allow for Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class IncidentTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The exception argument is Nothing on success. A non-Nothing value makes every later read of
    ''' Result throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An element the runtime cannot turn into text, such as an object with no string
            ' conversion, raises InvalidCastException here.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MeasurementValuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The constructor does not check cancelled against exception, so a set error and a True flag
    ''' can be stored together. The getter then reports the error rather than the cancellation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' When element zero is already a String, CType returns that same string instance and
            ' copies nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class WebRevrensSelectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is kept by reference, so the handler receives the very object that was supplied
    ''' when the call started.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Throwing here leaves the instance unchanged, so a caller that catches the exception
            ' can still inspect Error and UserState on it.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SynapsesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Declared As String, so callers get text and must do any parsing themselves; the class
    ''' applies no format to the value.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' On an instance built with an empty array, this line fails with
            ' IndexOutOfRangeException after the error check has passed, because index zero does
            ' not exist.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class WifiLocationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Elements are typed Object, so the target type is decided only by the CType in Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' A successful, uncancelled call passes through this check without effect, and the
            ' getter moves on to the conversion.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class NotificationsClearCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Passing cancelled as True with exception Nothing produces an instance whose Result always
    ''' throws InvalidOperationException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ManageScanCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Me is needed because the parameter has the same name as the field. Without it, the line
        ' would assign the parameter to itself and leave the field Nothing.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SnitchLiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Unlike every other class here, this one returns Integer, so code that handles these events
    ''' generically must not assume a String result.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' The check still runs before the conversion, so a failed call throws rather than
            ' reporting 0.
            Me.RaiseExceptionIfNecessary
            ' CType to Integer uses the runtime conversion. "42" gives 42, a Double 2.5 rounds to
            ' 2 by banker's rounding, "abc" throws InvalidCastException, and a Long above
            ' 2147483647 throws OverflowException. A Nothing element gives 0 without error, so a
            ' missing value cannot be told apart from a real zero.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SnitchesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' If both an error and a cancellation were supplied, the thrown
            ' TargetInvocationException carries the error, and the cancellation is not reported
            ' separately.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SnitchUpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The exception is stored by the base class rather than here, so Error returns it even if
    ''' Result is never read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SnitchSetLiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns String, unlike the Integer result of the SnitchLive arguments, so the two classes
    ''' are not interchangeable in handlers.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SSPAssetsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' A caller catching the TargetInvocationException from here can still reach the
            ' original error through its InnerException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SSPSitesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored once, with no setter. The only thing that can change Result afterwards is a
        ' change to the elements of the same array.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ManagerReportsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base constructor records userState as passed. Nothing is allowed, and UserState then
    ''' returns Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ManagerDisciplinesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Handlers that wrap Result in Try/Catch should expect TargetInvocationException or
            ' InvalidOperationException from this line.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ManagerSitesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Worked case: results {"A", "B"} returns "A"; results {Nothing} returns Nothing; an
            ' empty results array throws IndexOutOfRangeException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ManagerDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The getter has no side effects beyond possible exceptions, so several handlers of the same
    ''' event reading it get the same value.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class EPMSitesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' None of the four parameters is checked for Nothing here. Only results matters later, and
    ''' only when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SSPSiteIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An Integer 17 in element zero becomes "17" with no error. Parsing it back into a
            ' number is left to the caller.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SSPSiteStatsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Reading Result in the handler of a cancelled call throws here, so test Cancelled
            ' first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SSPDiagnosticsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Has no parameters and no setter. Its only inputs are the stored array and the base class's
    ''' error state.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SSPStatsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps a reference to the array. If the producer later reuses that array, this instance
        ' reflects the new contents.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TestModeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' An exception thrown here propagates out of the Completed handler unless the handler
            ' catches it.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TestResultsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The conversion happens on every read, after the check, so a value is never returned
            ' for an instance whose Error is set.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProjectsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' This read-only getter is the only public member added on top of AsyncCompletedEventArgs.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class WantedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Same conversion as the WantedEx arguments, but a separate class, so handlers for the
            ' two operations take different argument types.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class WantedExCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RegisterAlarmCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' cancelled is a plain Boolean. False together with a Nothing exception is the only
    ''' combination for which Result returns normally.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AssetClassesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Error and Cancelled are checked before any access to the array, so a Nothing array
            ' on a failed call still reports the recorded error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DevicesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Element zero holding a Date converts to its text form rather than failing, because
            ' the runtime conversion accepts any IConvertible value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ConditionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Errors raised by the conversion itself, such as InvalidCastException, come straight
            ' from this line and are not wrapped in TargetInvocationException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class LicenseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Raises the recorded error each time Result is read, not just the first time, because
            ' nothing here clears Error or Cancelled.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CheckLicenseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The conversion rules match the other String results here, so a non-string element is
            ' turned into text rather than rejected, where a conversion exists.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SiloReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' For a successful call, Result depends only on element zero of the array captured in
            ' the constructor.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class LoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' A handler that needs the returned text must read it after this check. Reading it
            ' before the base state is set is impossible, because the constructor sets both
            ' together.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
