' Starts the stand-in service in-process on a free localhost port for every test of the "stand-in" collection,
' beside a listener that takes requests and never answers them (for calls that must stay pending). The lines that
' the stand-in prints, one a request, are kept in Requests.
Public Class StandInFixture
    Implements IDisposable

    Private ReadOnly Service As SiloFunctionsService.StandIn
    Private ReadOnly Silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
    Private ReadOnly Root As String
    Private ReadOnly Log As New IO.StringWriter()

    Public Sub New()
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Service = New SiloFunctionsService.StandIn(port)
        Service.Start()
        Root = "http://localhost:" & port
        Silent.Start()
        Console.SetOut(IO.TextWriter.Synchronized(Log))
    End Sub

    Public ReadOnly Property Requests As String
        Get
            Return Log.ToString()
        End Get
    End Property

    Public ReadOnly Property SilentRoot As String
        Get
            Return "http://localhost:" & CType(Silent.LocalEndpoint, Net.IPEndPoint).Port
        End Get
    End Property

    Public Function Maestro(Optional ByVal root As String = Nothing) As MaestroService.SiloFunctions
        Return New MaestroService.SiloFunctions() With {.Url = If(root, Me.Root) & "/service/SiloFunctions.asmx"}
    End Function

    Public Function Report(Optional ByVal root As String = Nothing) As ReportService.SiloFunctions
        Return New ReportService.SiloFunctions() With {.Url = If(root, Me.Root) & "/Reporting/SiloFunctions.asmx"}
    End Function

    ' Background calls post their Completed event to the caller's synchronization context; without one, as in a
    ' console program, it comes on the thread pool, so that a test can wait for it.
    Public Shared Function Completion(Of T)() As TaskCompletionSource(Of T)
        SynchronizationContext.SetSynchronizationContext(Nothing)
        Return New TaskCompletionSource(Of T)()
    End Function

    Public Shared Function Arrived(Of T)(ByVal completion As TaskCompletionSource(Of T)) As T
        Assert.True(completion.Task.Wait(10000), "the Completed event did not come")
        Return completion.Task.Result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Service.Listener.Stop()
        Silent.Stop()
    End Sub
End Class

<CollectionDefinition("stand-in")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class
