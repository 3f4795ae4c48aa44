''' <summary>
''' Runs Maestro client operations against the service held by the shared StandInFixture, which
''' xunit passes in through the constructor. Each expected reply is worked out from how that service
''' computes it. Text operations echo the operation name and its parameters. Numeric operations sum
''' the parameter values, counting text that is not a number by its length. Flag operations require
''' every parameter to be non-empty. Synchronous, one-way, background, cancelled and faulted calls
''' are all covered.
''' </summary>
<Collection("stand-in")>
Public Class MaestroTests

    Private ReadOnly StandIn As StandInFixture

    Public Sub New(ByVal standIn As StandInFixture)
        Me.StandIn = standIn
    End Sub

    <Fact>
    Public Sub TextOperationReturnsTheReplyText()
        Assert.Equal("GetBulletins IDUser=7 Longitude=28.1 Latitude=-26.2", StandIn.Maestro().GetBulletins("7", "28.1", "-26.2"))
    End Sub

    <Fact>
    Public Sub NumberAndFlagOperationsReturnTypedReplies()
        Dim client = StandIn.Maestro()
        ' "host-42" does not parse as a number, so it counts as its length, 7.
        Assert.Equal(7, client.CheckAlarms("host-42"))
        Assert.Equal(28.25 + 3, client.ClosestSiteEx(28.25 + 3))
        Assert.True(client.HostPosition("bus-9", 28.1, -26.2, 60))
        ' An empty first parameter makes the flag false.
        Assert.False(client.HostPosition("", 28.1, -26.2, 60))
        ' The reply to SetCommand is typed xsd:string, so the Object result is the echo string.
        Assert.Equal(CObj("SetCommand IDAsset=3 Trigger=2"), client.SetCommand(3, 2))
        ' 3000000000 parses as a number above Integer.MaxValue, so the reply is a fault and the
        ' proxy throws SoapException.
        Assert.Throws(Of SoapException)(Function() client.CheckAlarms("3000000000"))
    End Sub

    <Fact>
    Public Sub OpenFileReturnsBytesAndItsExceptionText()
        Dim exception As String = "none"
        ' exception goes out as a parameter and comes back from the Exception element of the
        ' reply. That is why both it and the decoded bytes hold the same echo, including
        ' Exception=none.
        Dim bytes As Byte() = StandIn.Maestro().OpenFile("/files/a.txt", 5, 10, exception)
        Assert.Equal("OpenFile FilePath=/files/a.txt Position=5 Count=10 Exception=none", Text.Encoding.UTF8.GetString(bytes))
        Assert.Equal("OpenFile FilePath=/files/a.txt Position=5 Count=10 Exception=none", exception)
    End Sub

    <Fact>
    Public Sub OneWayOperationReachesTheService()
        StandIn.Maestro().AckAlarm("1001")
        ' A one-way call returns nothing, so the test instead looks for the path-and-operation
        ' line that the service writes for each request.
        Assert.Contains("/service/SiloFunctions.asmx AckAlarm" & Environment.NewLine, StandIn.Requests)
    End Sub

    <Fact>
    Public Sub CheckPlateAsyncReturnsATaskOfString()
        ' The service answers with an empty CheckPlateAsyncResult element, and the proxy must
        ' still give a TaskOfString.
        Assert.IsType(Of MaestroService.TaskOfString)(StandIn.Maestro().CheckPlateAsync("ABC123", 4))
    End Sub

    <Fact>
    Public Sub BackgroundCallRaisesItsEventWithTypedResult()
        Dim client = StandIn.Maestro()
        Dim completion = StandInFixture.Completion(Of MaestroService.CheckAlarmsCompletedEventArgs)()
        AddHandler client.CheckAlarmsCompleted, Sub(sender, e) completion.SetResult(e)
        ' The second argument is the user state, and it must come back in the event args.
        client.CheckAlarmsAsync("host-42", "alarms")
        Dim completed = StandInFixture.Arrived(completion)
        Assert.Equal("alarms", completed.UserState)
        Assert.Equal(7, completed.Result)
    End Sub

    <Fact>
    Public Sub CancelAsyncCancelsThePendingCallAndItsResultThrows()
        Dim client = StandIn.Maestro(StandIn.SilentRoot)
        Dim completion = StandInFixture.Completion(Of MaestroService.GetAlertsCompletedEventArgs)()
        AddHandler client.GetAlertsCompleted, Sub(sender, e) completion.SetResult(e)
        client.GetAlertsAsync("7", "alerts")
        ' Cancelling with the same user state right after the call must report Cancelled. Reading
        ' Result then throws InvalidOperationException, as AsyncCompletedEventArgs does for a
        ' cancelled call.
        client.CancelAsync("alerts")
        Dim completed = StandInFixture.Arrived(completion)
        Assert.True(completed.Cancelled)
        Assert.Throws(Of InvalidOperationException)(Function() completed.Result)
    End Sub

    <Fact>
    Public Sub LicencesAreRefusedAndPurchasesUnpaidAsSoapFaults()
        Dim client = StandIn.Maestro()
        ' Each expected message is the fault string of the reply.
        Assert.Equal("Licence refused", Assert.Throws(Of SoapException)(Function() client.License("SN-1")).Message)
        Assert.Equal("Licence refused", Assert.Throws(Of SoapException)(Function() client.CheckLicense(12, "Maestro")).Message)
        Assert.Equal("Licence refused", Assert.Throws(Of SoapException)(Function() client.HandheldLicense("SN-1")).Message)
        Assert.Equal("Licence refused", Assert.Throws(Of SoapException)(Function() client.AndroidLicense("SN-1")).Message)
        Assert.Equal("Unpaid: no purchase was made", Assert.Throws(Of SoapException)(Function() client.SiloBuy("SN-1", "77")).Message)
    End Sub

    <Fact>
    Public Sub RefusedBackgroundCallCarriesErrorAndItsResultThrows()
        Dim client = StandIn.Maestro()
        Dim completion = StandInFixture.Completion(Of MaestroService.SiloBuyCompletedEventArgs)()
        AddHandler client.SiloBuyCompleted, Sub(sender, e) completion.SetResult(e)
        client.SiloBuyAsync("SN-1", "77")
        Dim completed = StandInFixture.Arrived(completion)
        Assert.Equal("Unpaid: no purchase was made", Assert.IsType(Of SoapException)(completed.Error).Message)
        ' Result rethrows Error wrapped in TargetInvocationException.
        Assert.IsType(Of SoapException)(Assert.Throws(Of Reflection.TargetInvocationException)(Function() completed.Result).InnerException)
    End Sub

    <Fact>
    Public Sub ParametersGoOutUnderTheirWireNames()
        Dim client = StandIn.Maestro()
        Assert.Equal("Devices MySynapse=syn-1 AssetClass=cams", client.Devices("syn-1", "cams"))
        Assert.Equal("AndroidObservations IDUser=7 IDStructure=8 IDObservationType=9 IDObservationClass=10 ObservationDate=2026-12-15 Observation=wet floor",
                     client.AndroidObservations("7", "8", "9", "10", "2026-12-15", "wet floor"))
        ' The byte array goes out as base64 text, which the echo shows as AQID.
        Assert.Equal("DropAssetFile Title=plan IDAsset=5 Data=AQID Extension=pdf Position=2", client.DropAssetFile("plan", "5", {1, 2, 3}, "pdf", 2))
    End Sub

    <Fact>
    Public Sub OneWayEventCarriesNoResult()
        Dim client = StandIn.Maestro()
        Dim completion = StandInFixture.Completion(Of AsyncCompletedEventArgs)()
        ' A one-way operation's event carries plain AsyncCompletedEventArgs with no Result.
        AddHandler client.AckNoticeCompleted, Sub(sender, e) completion.SetResult(e)
        client.AckNoticeAsync("n-1", "notice")
        Dim completed = StandInFixture.Arrived(completion)
        Assert.IsType(Of AsyncCompletedEventArgs)(completed)
        Assert.Null(completed.Error)
        Assert.Equal("notice", completed.UserState)
    End Sub
End Class
