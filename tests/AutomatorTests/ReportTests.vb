<Collection("stand-in")>
Public Class ReportTests

    Private ReadOnly StandIn As StandInFixture

    Public Sub New(ByVal standIn As StandInFixture)
        Me.StandIn = standIn
    End Sub

    <Fact>
    Public Sub ReportWithNameAndValueArrays()
        Assert.Equal("RenderReport ReportPath=/Sales/Monthly FileName=sales.pdf ParamNames=From,To ParamValues=2026-11-01,2026-11-30",
                     StandIn.Report().RenderReport("/Sales/Monthly", "sales.pdf", {"From", "To"}, {"2026-11-01", "2026-11-30"}))
    End Sub

    <Fact>
    Public Sub ReportsWithRawStringsSendThemAsGiven()
        Dim client = StandIn.Report()
        ' The connection string and SQL, including their semicolons, <, & and quotes, must come
        ' back exactly as sent.
        Assert.Equal("PortalExport ConnectionString=Data Source=db;Initial Catalog=Portal SQL=SELECT Name FROM Sites WHERE Id < 5 AND Kind = 'a&b'",
                     client.PortalExport("Data Source=db;Initial Catalog=Portal", "SELECT Name FROM Sites WHERE Id < 5 AND Kind = 'a&b'"))
        Assert.Equal("SiloClientReport ReportPath=/Sites FileName=sites.pdf RawParams=Site=3;From=2026-11-01",
                     client.SiloClientReport("/Sites", "sites.pdf", "Site=3;From=2026-11-01"))
    End Sub

    <Fact>
    Public Sub BackgroundReportRaisesItsEvent()
        Dim client = StandIn.Report()
        Dim completion = StandInFixture.Completion(Of ReportService.SiloReportCompletedEventArgs)()
        ' The handler is attached before the call starts so the completion event cannot be missed.
        AddHandler client.SiloReportCompleted, Sub(sender, e) completion.SetResult(e)
        client.SiloReportAsync("/Sites", "sites.pdf", "Site;From", "3;2026-11-01", "sites")
        Dim completed = StandInFixture.Arrived(completion)
        Assert.Equal("sites", completed.UserState)
        Assert.Equal("SiloReport ReportPath=/Sites FileName=sites.pdf RawParamNames=Site;From RawParamValues=3;2026-11-01", completed.Result)
    End Sub

    <Fact>
    Public Sub CancelAsyncCancelsThePendingReport()
        ' The silent listener accepts the request but never answers, so the call is still pending
        ' when CancelAsync runs with the same user state, "log".
        Dim client = StandIn.Report(StandIn.SilentRoot)
        Dim completion = StandInFixture.Completion(Of ReportService.LogReportCompletedEventArgs)()
        AddHandler client.LogReportCompleted, Sub(sender, e) completion.SetResult(e)
        client.LogReportAsync("engine", "Sales", "sales.pdf", "ops@example.org", "sent", "log")
        client.CancelAsync("log")
        Assert.True(StandInFixture.Arrived(completion).Cancelled)
    End Sub
End Class
