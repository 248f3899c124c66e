''' <summary>The start reads the settings file and reports a missing or incomplete configuration.</summary>
<TestFixture>
Public Class ServiceStartTests

    ''' <summary>
    ''' With no settings file written, the start must fail and name the file it looked for.
    ''' </summary>
    <Test>
    Public Sub MissingSettingsFileIsReportedWithItsPathAndTheStartFails()
        Using svc As New ServiceHost
            ' writeSettings:=False skips writing the settings file, so the program folder copy has
            ' none beside the executable.
            svc.Start(writeSettings:=False)
            Dim m As String = svc.WaitFor("Service has not been configured properly!")
            ' WaitFor returns the whole matching message, so this checks that the message ends
            ' with the settings file's name.
            StringAssert.EndsWith("Symphony.Interlude.Settings.XML", m)
            ServiceHost.WaitUntil(Function() svc.HasExited, "the failed start to end the service")
            ' The same text must also reach the event log, read from the files under
            ' EventLogFolder.
            StringAssert.Contains("Service has not been configured properly!", svc.EventLog)
        End Using
    End Sub

    <Test>
    Public Sub SettingsFileWithoutRowsFailsTheStart()
        Using svc As New ServiceHost
            svc.Start()
            ' Because WaitFor returns the full message, AreEqual also checks the leading "* " and
            ' that nothing follows the text.
            Assert.AreEqual("* Service has not been configured properly!", svc.WaitFor("configured properly"))
            ServiceHost.WaitUntil(Function() svc.HasExited, "the failed start to end the service")
        End Using
    End Sub

    <Test>
    Public Sub IncompleteRowIsReportedBySection()
        Using svc As New ServiceHost
            ' A row whose folder is a single space counts as incomplete, and the message names its
            ' section in parentheses.
            svc.Settings.FileAging.AddFileAgingRow(" ", 1, False, 30)
            svc.Start()
            svc.WaitFor("* Service has not been configured properly (FA)!")
            ServiceHost.WaitUntil(Function() svc.HasExited, "the failed start to end the service")
            StringAssert.Contains("Service has not been configured properly (FA)!", svc.EventLog)
        End Using
    End Sub

    <Test>
    Public Sub IncompleteIntegrationRowIsSkippedAndTheOtherJobsRun()
        Using svc As New ServiceHost
            Dim folder As String = Path.Combine(svc.Folder, "aging")
            Directory.CreateDirectory(folder)
            svc.Settings.FileAging.AddFileAgingRow(folder, 1, False, 30)
            ' Blank integration fields make only this row fail; the file aging row above still has
            ' a real folder.
            svc.Settings.IntegrationSiteInfo.AddIntegrationSiteInfoRow(Guid.NewGuid, "BIGHAND", "", "TYPE", "", "", "", "", "", "", "", "", "0")
            svc.Start()
            svc.WaitFor("* Service has not been configured properly (SIS)!")
            svc.WaitFor("target folder checked")
            ' The process is still running after the file aging job reported, so the (SIS) error
            ' did not end the start.
            Assert.IsFalse(svc.HasExited)
        End Using
    End Sub

    <Test>
    Public Sub StopRunsOnStopWhichEndsTheNotificationScanner()
        Using symphony As New StandIn, svc As New ServiceHost
            symphony.Start()
            svc.Settings.EmailNotifications.AddEmailNotificationsRow(600, symphony.Url, StandIn.SAK, "MAIN")
            svc.Start()
            svc.WaitFor("NOTIFICATION SCANNER WAITING FOR NEXT SCAN")
            ' Stop sends SIGTERM and waits up to 30 seconds before killing, so the process has
            ' normally exited by the next lines.
            svc.Stop()
            svc.WaitFor("NOTIFICATION SCANNER STOPPED", 5)
            Assert.IsTrue(svc.HasExited)
        End Using
    End Sub

    ''' <summary>A worker's error reaches the event log as an error entry and the UDP listener.</summary>
    <Test>
    Public Sub WorkerErrorsReachTheEventLogAndTheListener()
        ' Nothing listens on the stand-in's port until it is started, so the call fails.
        Using closed As New StandIn, svc As New ServiceHost
            svc.Settings.Archives.AddArchivesRow(60, closed.Url, StandIn.SAK)
            svc.Start()
            svc.WaitFor("ARCHIVE JOB SYSTEM.NET.WEBEXCEPTION")
            ' The event log entry can land after the UDP message, so this polls for up to 10
            ' seconds.
            ServiceHost.WaitUntil(Function() svc.EventLog.Contains("ARCHIVE JOB SYSTEM.NET.WEBEXCEPTION"), "the error in the event log", 10)
            StringAssert.Contains("EntryType: 1", svc.EventLog, "logged as an error entry")
        End Using
    End Sub

End Class
