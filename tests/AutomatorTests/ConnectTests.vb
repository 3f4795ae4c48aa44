''' <summary>
''' Checks how the Url and UseDefaultCredentials of both service clients start and then change. Each
''' client is created in one of CallerDomain's domains: Plain sees only the settings' defaults, and
''' Caller reads AutomatorTests.exe.config. The assertions pin the rules the clients keep: the
''' configured local endpoint starts with credentials on, certain Url changes turn them off, and
''' credentials set by hand are kept.
''' </summary>
Public Class ConnectTests

    <Fact>
    Public Sub SettingsDefaultIsTheServiceHostWithoutCredentials()
        ' No config file applies in the Plain domain, so the default address is expected, and
        ' moving the client to localhost must not switch credentials on.
        Dim maestro = Create(Of MaestroService.SiloFunctions)(Plain)
        Assert.Equal("http://service-host.example/service/SiloFunctions.asmx", maestro.Url)
        Assert.False(maestro.UseDefaultCredentials)
        maestro.Url = "http://localhost:8080/service/SiloFunctions.asmx"
        Assert.False(maestro.UseDefaultCredentials)
        Dim report = Create(Of ReportService.SiloFunctions)(Plain)
        Assert.Equal("http://service-host.example/Reporting/SiloFunctions.asmx", report.Url)
        Assert.False(report.UseDefaultCredentials)
        report.Url = "http://localhost:8080/Reporting/SiloFunctions.asmx"
        Assert.False(report.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub MaestroLocalEndpointSendsCredentialsUntilItLeavesLocalhost()
        Dim client = Create(Of MaestroService.SiloFunctions)(Caller)
        Assert.Equal("http://localhost:8080/service/SiloFunctions.asmx", client.Url)
        Assert.True(client.UseDefaultCredentials)
        client.Url = "http://localhost:9090/service/SiloFunctions.asmx"
        Assert.True(client.UseDefaultCredentials)
        ' Port 9090 kept the credentials, but port 80 on the same host drops them, and returning
        ' to 8080 afterwards does not bring them back.
        client.Url = "http://localhost:80/service/SiloFunctions.asmx"
        Assert.False(client.UseDefaultCredentials)
        client.Url = "http://localhost:8080/service/SiloFunctions.asmx"
        Assert.False(client.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub ReportLocalEndpointSendsCredentialsUntilItLeavesLocalhost()
        Dim client = Create(Of ReportService.SiloFunctions)(Caller)
        Assert.Equal("http://localhost:8080/Reporting/SiloFunctions.asmx", client.Url)
        Assert.True(client.UseDefaultCredentials)
        ' The Reporting client already drops them at port 1023.
        client.Url = "http://localhost:1023/Reporting/SiloFunctions.asmx"
        Assert.False(client.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub ExplicitCredentialsSurviveLeavingLocalhost()
        Dim maestro = Create(Of MaestroService.SiloFunctions)(Caller)
        ' A flag set by hand after creation must survive a move to a remote host.
        maestro.UseDefaultCredentials = True
        maestro.Url = "http://service-host.example/service/SiloFunctions.asmx"
        Assert.True(maestro.UseDefaultCredentials)
        Dim report = Create(Of ReportService.SiloFunctions)(Caller)
        report.UseDefaultCredentials = True
        report.Url = "http://service-host.example/Reporting/SiloFunctions.asmx"
        Assert.True(report.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub EmptyUrlDropsCredentialsBeforeItIsRefused()
        Dim maestro = Create(Of MaestroService.SiloFunctions)(Caller)
        ' The flag is already cleared by the time ArgumentNullException is thrown, so a refused
        ' Url still leaves credentials off.
        Assert.Throws(Of ArgumentNullException)(Sub() maestro.Url = Nothing)
        Assert.False(maestro.UseDefaultCredentials)
        Dim report = Create(Of ReportService.SiloFunctions)(Caller)
        Assert.Throws(Of ArgumentNullException)(Sub() report.Url = Nothing)
        Assert.False(report.UseDefaultCredentials)
    End Sub
End Class
