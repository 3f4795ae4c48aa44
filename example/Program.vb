''' <summary>
''' Console demo that drives both SiloFunctions clients. It makes synchronous text, number and
''' one-way calls, then a background call awaited through its completion event, a licence call whose
''' fault is caught, and a report render.
''' </summary>
Module Program
    Sub Main()
        ' Both endpoints come from App.config: the stand-in on http://localhost:8080/.
        Dim maestro As New Automator.MaestroService.SiloFunctions()
        Dim report As New Automator.ReportService.SiloFunctions()

        Console.WriteLine("GetBulletins: " & maestro.GetBulletins("7", "28.1", "-26.2"))
        Console.WriteLine("CheckAlarms: " & maestro.CheckAlarms("host-42"))
        maestro.AckAlarm("1001")
        Console.WriteLine("AckAlarm: acknowledged")

        ' The completed event is raised off the main thread, so Main blocks on this event until
        ' the handler sets it; without the wait Main could return before the reply.
        Dim done As New Threading.ManualResetEvent(False)
        AddHandler maestro.GetAlertsCompleted, Sub(sender, e)
                                                   Console.WriteLine("GetAlertsCompleted: " & e.Result)
                                                   done.Set()
                                               End Sub
        maestro.GetAlertsAsync("7")
        done.WaitOne()

        Try
            ' A fault reply surfaces as SoapException, whose Message is the fault string.
            maestro.License("SN-0001")
        Catch ex As SoapException
            Console.WriteLine("License: " & ex.Message)
        End Try

        Console.WriteLine("RenderReport: " & report.RenderReport("/Sales/Monthly", "sales.pdf", {"From", "To"}, {"2026-11-01", "2026-11-30"}))
    End Sub
End Module
