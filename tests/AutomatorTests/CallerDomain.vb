Friend Module CallerDomain

    ' Starts this test program in an application domain of its own, as a caller's program starts, so
    ' that the settings read by New come from the caller's App.config (AutomatorTests.exe.config).
    Friend ReadOnly Caller As AppDomain = Start(True)

    ' An application domain without a program or a config file of its own: New finds the settings' defaults.
    Friend ReadOnly Plain As AppDomain = Start(False)

    Private Function Start(ByVal asCaller As Boolean) As AppDomain
        Dim program As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AutomatorTests.exe")
        Dim setup As New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory,
                                              .ConfigurationFile = If(asCaller, program & ".config", "none.config")}
        Dim domain As AppDomain = AppDomain.CreateDomain(If(asCaller, "caller", "plain"), Nothing, setup)
        If asCaller Then domain.ExecuteAssembly(program)
        Return domain
    End Function

    Friend Function Create(Of T)(ByVal domain As AppDomain) As T
        Return CType(domain.CreateInstanceAndUnwrap(GetType(T).Assembly.FullName, GetType(T).FullName), T)
    End Function
End Module

Module Program
    Sub Main()
    End Sub
End Module
