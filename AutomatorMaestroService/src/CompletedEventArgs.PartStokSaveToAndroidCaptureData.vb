' Each class here packages the outcome of an asynchronous call for a completion event. The
' constructor hands the error, the cancellation flag and the caller state to
' AsyncCompletedEventArgs, and keeps the raw reply array. The Result property turns the first
' element of that array into a typed value. Reading Result first calls RaiseExceptionIfNecessary,
' so a handler meets any failure or cancellation before a cast is attempted. Every class but
' MyJobcardsCompletedEventArgs and LogActivityCompletedEventArgs yields a String; those two yield
' an Integer. The classes share no state and differ only in name and Result type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these members, and DesignerCategory("code")
''' opens the class in code view rather than a designer. Only the constructor writes results, so an
''' instance does not change after it is built.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class PartStokSaveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw reply values exactly as handed to the constructor. Only index 0 is ever read,
    ''' so any extra elements are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to code in the same assembly, so handlers receive these objects
    ''' but cannot create them. The array reference is stored as given, so any later change the
    ''' creator makes to that array shows up in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records exception and cancelled, and these drive
        ' RaiseExceptionIfNecessary. userState comes back through UserState, so a handler can tell
        ' concurrent calls apart.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' If Error is set, this throws a TargetInvocationException wrapping it. If Cancelled
            ' is True, it throws InvalidOperationException. Only a successful completion reaches
            ' the cast below, so a handler should test e.Error or e.Cancelled first to avoid the
            ' throw.
            Me.RaiseExceptionIfNecessary
            ' CType from Object converts rather than only casting. A String is returned as is,
            ' Nothing gives Nothing, and another value such as the Integer 7 becomes "7". A
            ' Nothing or empty results array throws here instead, as NullReferenceException or
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Built and read exactly like PartStokSaveCompletedEventArgs. A handler gets a String from Result
''' or an exception, never a partial value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class PartSaveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Nothing is cached. Every read of Result repeats the error check and the conversion,
            ' so a failed call throws again on each access.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Holds one String reply. Error, Cancelled and UserState come from the AsyncCompletedEventArgs
''' base rather than from this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class RequestToCloseJobcardCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is passed through untouched and may be Nothing; the base class only stores it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' When the call neither failed nor was cancelled, the reply array must have at least one element,
''' or Result throws on the index.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AdviceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Called on Me, so it checks the Error and Cancelled values this instance received in
            ' its own constructor.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same contract as the classes above: the constructor stores the array, and Result checks state
''' and then converts element 0 to String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AssetDetailsQrScanCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty String in results(0) comes back unchanged and is distinct from Nothing, so
            ' a handler that tests for missing data should check both.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is read-only and nothing else assigns results, so every handler given this instance sees
''' the same outcome.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class JobcardPhotoAlocationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holding the array rather than a typed field defers the String conversion until Result is
        ' read. Any conversion problem therefore surfaces in the handler, not at construction.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries a String outcome. When Error is set, Result throws, but Error itself still describes the
''' failure and can be read without throwing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class ResolutionSaveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' A Nothing array is accepted here without a check. The effect shows only when Result
        ' indexes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' A cancelled call makes Result throw rather than return Nothing, so a handler should look at
''' Cancelled before reading it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class ResolutionSolutionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The target type is String, so a boxed Boolean True in element 0 would come back as
            ' the text "True".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Unlike most classes here, Result is typed Integer, so element 0 is converted to a number rather
''' than to text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class MyJobcardsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' The conversion goes through the VB runtime. A boxed Integer 5 gives 5, the String
            ' "12" is parsed to 12, Nothing gives 0, a Double 2.5 rounds to even and gives 2, and
            ' a non-numeric String such as "x" throws InvalidCastException. A 0 that came from
            ' Nothing cannot be told apart from a real 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' This is a String-valued holder. VB requires MyBase.New to be the first statement of the
''' constructor, which is why the base state is set before results is assigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class ChecklistCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns whatever String the reply held. Any parsing of its contents is left to the
            ' handler.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Has no members beyond the constructor and Result, so elements after index 0 of the reply cannot
''' be reached through this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class EnrollCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' If results(0) holds the Char 'A', the conversion gives the one-character String "A".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same pattern again. Error, Cancelled and UserState can be read without throwing; only Result
''' throws.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class HandheldLicenseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' When both an error and a cancellation are recorded, the error takes precedence and
            ' the TargetInvocationException is the one thrown.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Adds no checks of its own, so everything Result guarantees comes from the base check before the
''' cast.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class HuntingRegisterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The exception thrown for a failed call carries the original as InnerException, so
            ' code that catches around Result should unwrap it to see the real cause.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' UserState on the base lets a handler match this completion to the call that started it when
''' several calls are in flight.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class MetaDocumentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' No trimming or decoding takes place; the text is returned exactly as stored in
            ' element 0.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' This is the second Integer-typed holder, and its conversion follows the same rules as
''' MyJobcardsCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class LogActivityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A failed or cancelled call cannot be signalled through the Integer value, because it
            ' throws before the conversion. On success a Double 3.5 would round to 4 under
            ' banker's rounding, and a Long too large for Integer throws OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Reading UserState or Error on this object never throws, so a handler can inspect those before
''' touching Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class SiteEPMNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast runs on each read, so a handler that needs the value several times can keep
            ' it in a local.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Exceptions from Result propagate into the event handler that reads it, not into the code that
''' started the call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class CaptureTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Typed as Object() so a reply of any type fits here; the type check is deferred to Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' No member changes its state after construction, so reading it from several handlers gives the
''' same answer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class EntityTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' results may hold more than one element; only the first matters to Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result gives Nothing when the first reply element was Nothing, and this class does not treat
''' that as an error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class CapturePointsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throwing here keeps a handler from reading a reply that was never filled in after a
            ' failure or cancellation.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' The three base values are fixed once they are passed to MyBase.New, and the class offers no way
''' to change them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class CapturePointDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 0 is fixed, so the class assumes the String reply sits first in the array it
            ' was given.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same constructor and Result shape as every String holder here; only the class name differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class CapturePersonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is kept as one reference and is not inspected, so its length and contents are
        ' not checked until Result runs.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' A handler should read Result inside its own error handling, since failure and cancellation both
''' surface as exceptions from the getter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class CaptureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The base check must come before the cast. Without it, a failed call with a Nothing
            ' array would throw a NullReferenceException that hides the real error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Holds a String reply in element 0 and exposes it only through the checked Result property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class CaptureAnswerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A numeric reply such as the Double 1.5 would be turned into text by the runtime
            ' conversion rather than rejected.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same contract as the rest; Result is the only way to reach the stored reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidSitesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing if element 0 is Nothing, so callers must allow for a Nothing String
            ' on success.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' The cancelled flag given to the constructor alone decides whether Result throws
''' InvalidOperationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidPlantsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the creator's array itself, so the value Result reports is whatever index 0 holds
        ' at the moment it is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' A String holder whose Result throws on failure and otherwise converts element 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidObservationTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Runs on every read; a handler that first checks Error and Cancelled avoids the
            ' exception entirely.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Structure is identical to AndroidObservationTypesCompletedEventArgs; only the class name
''' differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidObservationClassesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The String conversion accepts any boxed value, so the reply's real type is not
            ' verified here.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Instances come only from code inside the assembly, because the constructor is Friend.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidAssessmentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Reading a result that holds no reply, such as an empty array, throws
            ' IndexOutOfRangeException even when the call succeeded.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' This String holder adds nothing beyond the base completion data and the checked Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidUsersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Any exception from the call is rethrown wrapped, never returned as text in Result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same shape: store the reply array, then check state and convert element 0 on each Result read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidPrivilegesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The results parameter shadows the field name, so Me is needed to reach the field.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' A String-valued completion holder; nothing here limits how many handlers read the same instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidLeaveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Conversion happens after the check, so a cancelled call never reaches the index and
            ' cannot fail on a missing array.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same contract; Error, Cancelled and UserState come from the base and stay readable after Result
''' throws.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidPersonsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An Integer 0 in element 0 would come back as the text "0", not as Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Another String holder; Result is the only member that can throw.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidAttendanceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Guards the conversion so that only a completed, uncancelled call yields a value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Identical in structure to the other String holders, with the reply expected at index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidObservationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing is trimmed or validated, so an empty or whitespace reply is returned as is.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' This String holder keeps no state of its own apart from the reply array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidLogsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Each read converts again, so a change the creator makes to the array between two
            ' reads would make them differ.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' A String outcome holder; a failure reaches the handler only through Error or through the
''' exception Result throws.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidLicenseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' A handler that ignores Cancelled will see InvalidOperationException here for a
            ' cancelled call.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same constructor and Result as the other String holders; only index 0 of the reply is used.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidCapturePointsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The reply is returned in whatever text form it holds, without parsing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Keeps the reply array and exposes element 0 as a String once the call is known to have
''' succeeded.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidJobcardsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in element 0 yields Nothing rather than an empty String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Structure is identical to AndroidJobcardsCompletedEventArgs; the two share no data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidJobcardsUpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The check precedes the cast, so the wrapped original error is what a handler sees
            ' after a failed call.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' A String holder; the base class records whether the call was cancelled, and Result enforces it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidWasteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Decimal 2.50 in element 0 would be rendered as text by the runtime conversion.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same contract as the rest, with no extra members or checks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidCapturesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 0 must exist once the call has succeeded, or the read throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' This is the last String holder here, built and read like all the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AndroidCaptureDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Gives back element 0 as a String after RaiseExceptionIfNecessary passes, with
            ' Nothing passed through as Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
